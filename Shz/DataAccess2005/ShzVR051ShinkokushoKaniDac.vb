' Reads, inserts and deletes rows of the T_ShzVR051ShinkokushoKani table, keyed by an office ID
' and an internal ID. Each method builds a ParameterCollection, gets its SQL text from the DacBase
' helpers, and runs it through ExecSelect, ExecInsert or ExecDelete. When a connection is
' supplied, the overload taking the connection and transaction is used; otherwise the overload
' without them is used. TypeDataSetId lets callers that hold the class only as ShzDacInterface
' find the sub-dataset its results belong in. The table-name constant is the only state shared by
' the methods.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class ShzVR051ShinkokushoKaniDac
    Inherits DacBase
    Implements ShzDacInterface

#Region "変数定義"
    ''' <summary>テーブル名</summary>
    Private Const TableName As String = "T_ShzVR051ShinkokushoKani"
#End Region

#Region "TypeDataSetId"
    ''' <summary>
    ''' ShzVR051TeiOutResultDac.SelectData passes this string to FindDataSet to pick the dataset
    ''' that the SelectInfo result is merged into, so it must name a dataset that the caller's
    ''' result holds.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzVR051ShinkokushoKaniData"
        End Get
    End Property
#End Region '"TypeDataSetId"

#Region "SELECT"
    ''' <summary>
    ''' ShzVR051ShinkokushoKaniを検索する
    ''' </summary>
    ''' <returns>該当データがない場合、行数０のテーブルを持つ</returns>
    Public Overloads Function SelectInfo( _
       ByVal JimushoID As String, _
       ByVal NaibuID As Integer, _
       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
       Optional ByVal DataVersion As Integer = 0 _
    ) As DataSet Implements ShzDacInterface.SelectInfo

        '13100 検索パラメータ定義
        Dim cols As New ParameterCollection
        ' The same collection goes both to GetSelectSQL and to ExecSelect, so the parameter names
        ' used to build the SQL are the ones bound when it runs.
        With cols
            .Add("@JimushoID", JimushoID)
            .Add("@NaibuID", NaibuID)
        End With

        '16400 SQL作成
        Dim sqlstring As String = Me.GetSelectSQL(New ShzVR051ShinkokushoKaniData(), cols, TableName)
        ' A transaction is forwarded only together with a connection, so a trans passed with con =
        ' Nothing is never used.
        If con Is Nothing Then
            '16900 取得実行
            Return ExecSelect(sqlstring, cols, AddressOf GetResultDataSet, DataVersion)
        Else
            '16900 取得実行
            Return ExecSelect(con, trans, sqlstring, cols, AddressOf GetResultDataSet, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' 戻り値用のデータセットを作成する
    ''' </summary>
    ''' <returns>戻り値用のデータセット</returns>
    Private Function GetResultDataSet() As DataSet
        '14400 戻り値用のデータセット作成
        Dim ret As New ShzVR051ShinkokushoKaniData()
        ' Turning on CaseSensitive makes string comparisons in the returned tables' Select and
        ' filter calls case sensitive; the instance reaches ExecSelect as the GetResultDataSet
        ' delegate.
        ret.CaseSensitive = True
        Return ret
    End Function
#End Region 'SELECT

#Region "Insert"
    ''' <summary>
    ''' ShzVR051ShinkokushoKaniの該当データをInsert。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="ds">対象データセット</param>
    ''' <param name="con">トランザクションコネクション(指定無し：nothing)</param>
    ''' <param name="trans"> トランザクション(指定無し：nothing)</param>
    ''' <param name="dataVersion"> データ年度(指定無し：0)</param>
    ''' <returns>処理行数</returns>
    Public Function InsertInfo( _
        ByVal jimushoID As String, _
        ByVal naibuID As Integer, _
        ByVal ds As DataSet, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0 _
    ) As Integer Implements ShzDacInterface.InsertInfo

        'パラメータコレクションの作成
        Dim cols As New ParameterCollection
        Dim sqlstring As String
        ' The column list is taken from ds itself, so the inserted columns follow the caller's
        ' dataset schema for this table.
        sqlstring = Me.GetInsertSQL(ds, TableName)
        Dim colsList As ArrayList = Me.GetColumnInfos(ds, False, TableName)
        Dim colName As String
        ' Each name is registered with no value here; values are bound row by row below, so one
        ' collection and one SQL string serve every row.
        For Each colName In colsList
            cols.Add(colName)
        Next

        'データが存在する場合データをバインドして更新
        Dim dr As DataRow
        Dim colint As Integer
        Dim ordinalName As String

        colint = 0
        ' One insert runs per row, and colint adds up the affected counts: three rows affecting
        ' one each return 3, and an empty table returns 0.
        For Each dr In ds.Tables(TableName).Rows
            ' 各列への値設定
            For Each ordinalName In colsList
                ' The key columns take the method arguments rather than the row's values, so every
                ' inserted row gets the caller's office ID and internal ID.
                Select Case ordinalName
                    Case "@JimushoID"
                        cols("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        cols("@NaibuID").Value = naibuID
                    Case Else
                        ' Stripping "@" turns a parameter name into its column name, for example
                        ' "@NaibuID" into "NaibuID".
                        cols(ordinalName).Value = dr.Item(ordinalName.Replace("@", ""))
                End Select
            Next
            If con Is Nothing Then
                colint = colint + ExecInsert(sqlstring, cols, dataVersion)
            Else
                colint = colint + ExecInsert(con, trans, sqlstring, cols, dataVersion)
            End If
        Next

        Return colint
    End Function
#End Region ' Insert

#Region "Delete"
    ''' <summary>
    ''' ShzVR051ShinkokushoKaniの該当データをDelete。
    ''' </summary>
    ''' <param name="ds">対象データセット</param>
    ''' <param name="con">トランザクションコネクション(指定無し：nothing)</param>
    ''' <param name="trans"> トランザクション(指定無し：nothing)</param>
    ''' <param name="dataVersion"> データ年度(指定無し：0)</param>
    ''' <returns>処理行数</returns>
    Public Overloads Function DeleteInfo( _
        ByVal ds As DataSet, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0 _
    ) As Integer Implements ShzDacInterface.DeleteInfo

        'パラメータオブジェクト作成
        Dim cols As New ParameterCollection
        ' Only the two key parameters are declared, so each delete matches rows by office ID and
        ' internal ID alone.
        cols.Add("@JimushoID")
        cols.Add("@NaibuID")

        Dim sqlstring As String
        sqlstring = Me.GetDeleteSQL(TableName, cols)

        'データが存在する場合データをバインドして削除
        Dim dr As DataRow
        Dim colint As Integer
        colint = 0
        ' Unlike InsertInfo, the keys come from each row, converted with NStr and NInt, and one
        ' delete runs per row with the counts summed as in the insert.
        For Each dr In ds.Tables(TableName).Rows
            ' 各列への値設定
            cols("@JimushoID").Value = NStr(dr.Item("JimushoID"))
            cols("@NaibuID").Value = NInt(dr.Item("NaibuID"))

            If con Is Nothing Then
                colint = colint + ExecDelete(sqlstring, cols, dataVersion)
            Else
                colint = colint + ExecDelete(con, trans, sqlstring, cols, dataVersion)
            End If

        Next

        Return colint

    End Function

    ''' <summary>
    ''' ShzVR051ShinkokushoKaniの該当データをDelete。
    ''' </summary>
    ''' <returns>処理行数</returns>
    Public Overloads Function DeleteInfo( _
       ByVal JimushoID As String, _
       ByVal NaibuID As Integer, _
       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
       Optional ByVal DataVersion As Integer = 0 _
   ) As Integer Implements ShzDacInterface.DeleteInfo

        'パラメータオブジェクト作成
        Dim cols As New ParameterCollection
        ' This overload runs a single delete for the given key pair and returns that statement's
        ' count directly.
        With cols
            .Add("@JimushoID", JimushoID)
            .Add("@NaibuID", NaibuID)
        End With

        Dim sqlstring As String
        sqlstring = Me.GetDeleteSQL(TableName, cols)

        If con Is Nothing Then
            Return ExecDelete(sqlstring, cols, DataVersion)
        Else
            Return ExecDelete(con, trans, sqlstring, cols, DataVersion)
        End If

    End Function

#End Region ' Delete
End Class
