' Reads, inserts and deletes rows of T_Shz8perShinkokushoKani keyed by office ID and internal ID,
' implementing ShzDacInterface so callers can handle it like the other Shz table classes. SQL text
' comes from the DacBase helpers GetSelectSQL, GetInsertSQL and GetDeleteSQL and runs through
' ExecSelect, ExecInsert or ExecDelete. Every public method takes an optional connection and
' transaction. When the connection is Nothing it calls the Exec overload without one; otherwise it
' passes both through so the work can join the caller's transaction. DataVersion is handed
' unchanged to each Exec call.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data.SqlClient

''' --------------------------------------------------------------------------------------------------
''' プロジェクト名 : 財務会計クラウド
''' クラス名       : Shz8perShinkokushoKaniDac
''' クラス概要     : 消費税申告書(簡易用)(8%)「Shz8perShinkokushoKaniData」テーブルデータアクセスクラス
''' --------------------------------------------------------------------------------------------------
''' 
<ClassVersion("1.7.0")> Public Class Shz8perShinkokushoKaniDac
    Inherits DacBase
    Implements ShzDacInterface

#Region " 定数定義 "
    '===================================================================================================================================
    '   定数定義(テーブル名等)
    '===================================================================================================================================
    Private Const TableName As String = "T_Shz8perShinkokushoKani"                 ' テーブル名

#End Region

#Region " プロパティ "
    '===================================================================================================================================
    '   プロパティ
    '===================================================================================================================================
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' The identifier matches the name of the typed DataSet class the methods build and
            ' read, Shz8perShinkokushoKaniData.
            Return "Shz8perShinkokushoKaniData"
        End Get
    End Property

#End Region

#Region " パブリックメソッド "
    '===================================================================================================================================
    '   パブリックメソッド
    '===================================================================================================================================
#Region " SelectInfo(主キーによる検索)"
    ''' --------------------------------------------------------------------------------------------------
    ''' <summary>
    '''     主キーによる検索メソッド</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">データベースコネクション(省略可)</param>
    ''' <param name="trans">トランザクション(省略可)</param>
    ''' <param name="DataVersion">データバージョン(省略可)</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    ''' <hitory>
    ''' </history>
    ''' --------------------------------------------------------------------------------------------------
    '''
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo
        '
        '   パラメータは以下をセットして使用してください
        '
        Dim param As New DacBase.ParameterCollection()
        ' Only the two key parameters are supplied; the selected columns come from the typed
        ' DataSet passed to GetSelectSQL.
        param.Add("@JimushoID", JimushoID)                          ' 事務所ID
        param.Add("@NaibuID", NaibuID)                              ' 内部ID
        '
        '   SQL取得（すべてのテーブルカラムをset)
        '
        Dim sql As String = GetSelectSQL(New Shz8perShinkokushoKaniData(), param, TableName)
        '
        '   SQL発行
        '
        If con Is Nothing Then
            ' GetResultDataSet is passed as a delegate, so ExecSelect receives a new, correctly
            ' typed DataSet on each call instead of a shared instance.
            Return ExecSelect(sql, param, AddressOf GetResultDataSet, DataVersion)
        Else
            ' The caller's transaction goes along with its connection; trans may still be Nothing
            ' here if only a connection was supplied.
            Return ExecSelect(con, trans, sql, param, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    '
    '   SelectInfo(overloaded)用のデリゲートに用いるメソッド
    '   データセットの内容自体を初期化したインスタンスを返す
    '   
    Private Function GetResultDataSet() As DataSet
        ' Returning the typed class rather than a plain DataSet keeps the table and column
        ' definitions, so SelectData can merge the result into a Shz8perShinkokushoKaniData
        ' property.
        Dim ds As New Shz8perShinkokushoKaniData()
        ' CaseSensitive = True makes string comparisons inside this DataSet, such as Select
        ' filters and sorting, distinguish upper and lower case.
        ds.CaseSensitive = True                        ' 大文字小文字区別（デバッグ用）
        Return ds
    End Function
#End Region

#Region " InsertInfo(新規挿入) "
    ''' --------------------------------------------------------------------------------------------------
    ''' <summary>
    '''     新規挿入メソッド(1テーブル分の登録)</summary>
    ''' <param name="jimushoID">事務所ID(今回追加分)</param>
    ''' <param name="naibuID">内部ID(今回追加分)</param>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">データベースコネクション(省略可)</param>
    ''' <param name="trans">トランザクション(省略可)</param>
    ''' <param name="dataVersion">データバージョン(省略可)</param>
    ''' <returns>登録件数</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <hitory>
    ''' </history>
    ''' --------------------------------------------------------------------------------------------------
    ''' 
    Public Overloads Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
                                         ByVal ds As DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        '
        ' パラメータは以下をセットして使用してください
        '
        Dim param As New DacBase.ParameterCollection()
        '
        ' SQL発行
        '
        Dim sql As String = GetInsertSQL(ds, TableName)
        '
        '   キーが"@JimushoID", "@NaibuID"の場合は引数で渡された値をセットする
        '
        Dim listColumnInfos As ArrayList = GetColumnInfos(ds, False, TableName)
        ' Each column parameter is registered once, before the row loop. Inside the loop only the
        ' values are overwritten, so one SQL text and one parameter set are reused for every row.
        For Each sid As String In listColumnInfos
            param.Add(sid)
        Next
        '
        ' 実行
        '
        Dim count As Integer = 0
        ' Every row of the named table is inserted regardless of its RowState. With zero rows the
        ' loop does nothing, and the method returns 0.
        For Each drow As DataRow In ds.Tables(TableName).Rows
            For Each sid As String In listColumnInfos
                Select Case sid
                    ' The key columns always take the method's arguments, not the row's own
                    ' values. For example, a row holding JimushoID "A" and NaibuID 5 is inserted
                    ' under whatever jimushoID and naibuID were passed, which lets rows be written
                    ' under a different key.
                    Case "@JimushoID"
                        param.Items("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        param.Items("@NaibuID").Value = naibuID
                    Case Else
                        ' The column is found by removing "@" from the parameter name, so
                        ' "@NaibuID" maps to column NaibuID. Each parameter name must therefore
                        ' match a column of the row once "@" is removed.
                        param.Items(sid).Value = drow(sid.Replace("@", ""))
                End Select
            Next
            If con Is Nothing Then
                ' count adds up what each ExecInsert returns, giving a total over all rows.
                count += ExecInsert(sql, param, dataVersion)
            Else
                count += ExecInsert(con, trans, sql, param, dataVersion)
            End If
        Next drow

        Return count
    End Function

#End Region

#Region " DeleteInfo(削除) "
    ''' --------------------------------------------------------------------------------------------------
    ''' <summary>
    '''     削除メソッド(1テーブル分の削除)</summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">データベースコネクション(省略可)</param>
    ''' <param name="trans">トランザクション(省略可)</param>
    ''' <param name="dataVersion">データバージョン(省略可)</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    ''' <hitory>
    ''' </history>
    ''' --------------------------------------------------------------------------------------------------
    ''' 
    Public Overloads Function DeleteInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        '
        ' パラメータは以下をセットして使用してください
        '
        Dim param As New DacBase.ParameterCollection()
        ' 主キーのみがパラメータとなります
        param.Add("@JimushoID")              ' 事務所ID
        ' Only the two key parameters are declared, so GetDeleteSQL builds a delete by key alone
        ' and every other column of the row is ignored.
        param.Add("@NaibuID")                ' 内部ID
        '
        '   SQL発行
        '
        Dim sql As String = GetDeleteSQL(TableName, param)
        '
        ' SQL実行(主キーの数だけループする)
        '
        Dim count As Integer = 0
        For Each drow As DataRow In ds.Tables(TableName).Rows
            ' Both key values pass through NullReplace before being set, and the results are
            ' reused for every row's delete.
            param.Items("@JimushoID").Value = NullReplace.NStr(drow("JimushoID"))        ' 事務所ID
            param.Items("@NaibuID").Value = NullReplace.NInt(drow("NaibuID"))            ' 内部ID
            If con Is Nothing Then
                ' One delete runs per row, and the results are summed. If the DataSet holds two
                ' rows with the same key, that key is deleted twice and both results are added to
                ' count.
                count += ExecDelete(sql, param, dataVersion)
            Else
                count += ExecDelete(con, trans, sql, param, dataVersion)
            End If
        Next drow

        Return count
    End Function


    ''' --------------------------------------------------------------------------------------------------
    ''' <summary>
    '''     削除メソッド(主キーで削除)</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">データベースコネクション(省略可)</param>
    ''' <param name="trans">トランザクション(省略可)</param>
    ''' <param name="DataVersion">データバージョン(省略可)</param>
    ''' <returns>処理件数</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <hitory>
    ''' </history>
    ''' --------------------------------------------------------------------------------------------------
    ''' 
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                          Optional ByVal con As SqlConnection = Nothing, _
                                          Optional ByVal trans As SqlTransaction = Nothing, _
                                          Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        '
        ' パラメータは以下をセットして使用してください
        '

        Dim param As New DacBase.ParameterCollection()
        ' This overload takes the key directly, so a caller can delete without building a DataSet
        ' first.
        param.Add("@JimushoID", JimushoID)               ' 事務所ID
        param.Add("@NaibuID", NaibuID)                   ' 内部ID
        '
        ' SQL発行
        '
        Dim sql As String = GetDeleteSQL(TableName, param)
        '
        ' SQL実行
        '
        If con Is Nothing Then
            ' The value from ExecDelete is returned as is, without a per-row loop.
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function
#End Region

#End Region

End Class
