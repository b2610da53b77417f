Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

' DO NOT REMOVE OR MODIFY THIS COMMENT.
' **********************************************************************
' WARNING!! LOSS OF DATA WILL RESULT IF DAC CODE IS UPDATE DIRECTLY BY
' THE GENERATOR APPLICATION.  DO NOT ATTEMPT TO UPDATE THE DAC CODE AS
' IT WILL BE OVERWRITTEN THROUGH THE CODE GENERATOR.  INSTEAD, UPDATE
' THE EXTENDED CLASS DIRECTLY.
' **********************************************************************

''' <summary>
'''	<B>Shz10PerFhyo1_1IppanDac</B> クラス				<BR/>
'''	<BR/>
''' <EM>Description</EM>
''' DACクラスライブラリ：<BR/>
'''  T_Shz10PerFhyo1_1Ippan <BR />
'''  のDataAccess処理クラス
''' </summary>
''' <remarks>
''' Tableアクセスクラス
'''<BR/><BR/>
''' <EM>Used Tables</EM><BR/>
''' T_Shz10PerFhyo1_1Ippan<BR/>	
''' </remarks>
Public Class Shz10PerFhyo1_1IppanDac
    Inherits DacBase
    Implements ShzDacInterface

#Region "Const names"

    ''' <summary>
    ''' Must match the table name inside the caller's typed DataSet, since the insert and delete
    ''' loops look the table up by this name. An unknown name gives Nothing and the loop throws.
    ''' </summary>
    Private Const TableName As String = "T_Shz10PerFhyo1_1Ippan"

#End Region

#Region " TypeDataSetid "

    ''' <summary>
    ''' DataSet型ID取得
    ''' </summary>
    ''' <value>DataSet ID</value>
    ''' <remarks>
    ''' データセットIDを定数もしくは変数で設定します
    ''' </remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Matches the typed DataSet class that GetResultDataSet creates.
            Return "Shz10PerFhyo1_1IppanData"
        End Get
    End Property

#End Region

#Region " SelectInfo "
    ''' <summary>
    ''' テーブル検索処理（全件検索）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部業務ID</param>
    ''' <param name="con">コネクション(省略可能)</param>
    ''' <param name="trans">トランザクション(省略可能)</param>
    ''' <param name="DataVersion">データスキーマのバージョン番号</param>
    ''' <returns>取得情報DataSet</returns>
    ''' <remarks>
    ''' 条件に合致するデータをテーブルから取得する
    ''' </remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo

        Dim Params As New DacBase.ParameterCollection

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        '基本となるSQL取得
        Dim SQL As String = GetSelectSQL(New Shz10PerFhyo1_1IppanData, Params, TableName)

        ' Without a connection, trans is never passed on, so a transaction given alone is ignored.
        If con Is Nothing Then
            Return ExecSelect(SQL, Params, AddressOf GetResultDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, SQL, Params, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データモデル型DataSet取得
    ''' </summary>
    ''' <returns>データモデル型DataSet</returns>
    ''' <remarks>空のデータセットを取得できる。
    ''' データセットには、テーブル定義などがすべてなされている。</remarks>
    Private Function GetResultDataSet() As DataSet
        Dim oDs As New Shz10PerFhyo1_1IppanData
        ' String comparison in Select, filters and unique constraints is case-sensitive, so keys
        ' differing only in letter case stay distinct.
        oDs.CaseSensitive = True
        Return oDs
    End Function

#End Region

#Region " InsertInfo "
    ''' <summary>
    ''' DB更新処理
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部業務ID</param>
    ''' <param name="ds">追加対象データセット</param>
    ''' <param name="con">コネクション(省略可能)</param>
    ''' <param name="trans">トランザクション(省略可能)</param>
    ''' <param name="dataVersion">データスキーマのバージョン番号</param>
    ''' <returns>処理件数</returns>
    ''' <remarks>
    ''' 指定したデータセットの内容をデータベースへ反映する
    ''' </remarks>
    Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
    ByVal ds As DataSet, _
    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
    Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo

        ' ＳＱＬ文とパラメータコレクション
        Dim params As New DacBase.ParameterCollection
        Dim sqlものText As String = GetInsertSQL(ds, TableName)

        '列情報を取得
        Dim al As ArrayList
        al = GetColumnInfos(ds, False, TableName)

        ' パラメータリストにデータセットの列項目を記録
        Dim strKey As String
        ' Column names carry a leading "@", which the row loop strips to read the matching DataRow
        ' column.
        For Each strKey In al
            params.Add(strKey)
        Next

        Dim iCnt As Integer = 0 '処理件数

        ' データセット内のデータテーブルをループ
        For Each dtr As DataRow In ds.Tables(TableName).Rows
            ' パラメータリストに実際のデータを設定
            For Each strKey In al
                ' The key columns take the arguments, never the row values, so rows read under one
                ' office and job can be inserted under another. Every parameter is reassigned for
                ' each row, so no value carries over.
                Select Case strKey
                    Case "@JimushoID"
                        params("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        params("@NaibuID").Value = naibuID
                    Case Else
                        ' Replace drops every "@", not only the first. A column missing under the
                        ' stripped name, or a row in Deleted state, throws here.
                        params(strKey).Value = dtr(strKey.Replace("@", ""))
                End Select
            Next
            If con Is Nothing Then
                iCnt = iCnt + ExecInsert(sqlものText, params, dataVersion)
            Else
                iCnt = iCnt + ExecInsert(con, trans, sqlものText, params, dataVersion)
            End If

        Next

        ' This is the sum of the per-row counts. It is 0 when the table has no rows, and no
        ' statement runs. Three rows each returning 1 give 3.
        Return iCnt

    End Function

#End Region

#Region " DeleteInfo "

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション(省略可能)</param>
    ''' <param name="trans">トランザクション(省略可能)</param>
    ''' <param name="dataVersion">データスキーマのバージョン番号</param>
    ''' <returns>処理件数</returns>
    ''' <remarks>データセットで設定されたキー情報にて指定されたデータを削除する</remarks>
    Public Function DeleteInfo( _
            ByVal ds As DataSet, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        ' ＳＱＬ文とパラメータコレクション
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID")
        params.Add("@NaibuID")
        ' The statement is built once from the two parameter names; only their values change per
        ' row.
        Dim SQL As String = GetDeleteSQL(TableName, params)

        Dim iCnt As Integer = 0
        Dim dr As DataRow
        ' Each row deletes by its own key, so two rows with the same office and job run the same
        ' delete twice and both results are added. Rows in Deleted state throw when read.
        For Each dr In ds.Tables(TableName).Rows
            params("@JimushoID").Value = NullReplace.NStr(dr("JimushoID"))
            params("@NaibuID").Value = NullReplace.NInt(dr("NaibuID"))

            If con Is Nothing Then
                iCnt += ExecDelete(SQL, params, dataVersion)
            Else
                iCnt += ExecDelete(con, trans, SQL, params, dataVersion)
            End If
        Next
        Return iCnt
    End Function

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部業務ID</param>
    ''' <param name="con">コネクション(省略可能)</param>
    ''' <param name="trans">トランザクション(省略可能)</param>
    ''' <param name="DataVersion">データスキーマのバージョン番号</param>
    ''' <returns>処理件数</returns>
    ''' <remarks>指定したキー情報にて指定されたデータを削除する(オーバーロード)</remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        Dim Params As New DacBase.ParameterCollection()

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' No DataSet is needed here; one delete runs for the given key and its count is returned.
        Dim SQL As String = GetDeleteSQL(TableName, Params)

        If con Is Nothing Then
            Return ExecDelete(SQL, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, SQL, Params, DataVersion)
        End If
    End Function

#End Region

End Class
