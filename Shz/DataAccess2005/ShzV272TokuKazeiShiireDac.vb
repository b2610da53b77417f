' Reads, inserts and deletes rows of the T_ShzV272TokuKazeiShiire table for one pair of JimushoID
' and NaibuID. Each public method fills a ParameterCollection, asks the DacBase helpers for the
' SQL text, and then runs it. When con is Nothing, the command runs through the base overload
' without a connection. Otherwise it runs on the caller's connection and transaction, so several
' Dacs can share one transaction. TypeDataSetId lets a caller find the data set to pass to
' InsertInfo through ShzDacInterface alone. Calling DeleteInfo by key and then InsertInfo with the
' same key replaces the stored rows for that key.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
<ClassVersion("11.1.0")> Public Class ShzV272TokuKazeiShiireDac
    Inherits Jalnorex.Ixvorio.Framework.DataAccess.DacBase
    Implements ShzDacInterface
    ''' <summary>
    ''' The same name serves as the SQL table name and as the DataTable name read from ds in both
    ''' InsertInfo and DeleteInfo. Any data set passed in must therefore contain a table with
    ''' exactly this name, or ds.Tables(TableName) yields Nothing and the loop fails.
    ''' </summary>
    Const TableName As String = "T_ShzV272TokuKazeiShiire"
    Public ReadOnly Property TypeDataSetId As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Callers pass this string to FindDataSet to choose the data set handed to InsertInfo,
            ' so it has to stay in step with that lookup.
            Return "ShzV272TokuKazeiShiireData"
        End Get
    End Property
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As  _
SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
Optional ByVal DataVersion As Integer = 0) As Data.DataSet Implements ShzDacInterface.SelectInfo
        Dim Parameters As New ParameterCollection()
        'Where句用パラメータの設定 
        Parameters.Add("@JimushoID", JimushoID)
        Parameters.Add("@NaibuID", NaibuID)
        ' The WHERE clause is built from the two key parameters added above, and the empty typed
        ' data set is passed alongside them.
        Dim SQL As String = Me.GetSelectSQL(New ShzV272TokuKazeiShiireData, Parameters, TableName)   'SQLの取得
        ' A trans passed without a con is ignored, because this branch uses the overload that
        ' takes neither.
        If con Is Nothing Then
            ' GetResultDataSet is passed as a delegate, so the base class receives a fresh
            ' case-sensitive typed data set for every call.
            Return ExecSelect(SQL, Parameters, AddressOf GetResultDataSet, DataVersion)   'SQLの実行       
        Else
            Return ExecSelect(con, trans, SQL, Parameters, AddressOf GetResultDataSet, DataVersion)   'SQLの実行       
        End If
    End Function
    Private Function GetResultDataSet() As Data.DataSet
        'データの格納場所の作成
        Dim ResultDataSet As New ShzV272TokuKazeiShiireData
        ' Setting CaseSensitive makes string comparisons inside the returned data set, such as
        ' Select filters and unique constraints, distinguish upper from lower case.
        ResultDataSet.CaseSensitive = True
        Return ResultDataSet
    End Function
    Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal ds As Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        Dim Parameters As New ParameterCollection
        Dim SQL As String = Me.GetInsertSQL(ds, TableName)   'SQLの取得
        ' The names in this list carry an "@" prefix, as the Case labels below and the Replace
        ' call show. One parameter is created per name and then reused for every row.
        Dim columnInfos As ArrayList = Me.GetColumnInfos(ds, False, TableName)
        For Each colName As String In columnInfos
            Parameters.Add(colName)
        Next
        Dim affectedRowTotal As Integer = 0 '更新行数の初期化
        ' Each row gets its own INSERT, and the parameter values are overwritten on each pass. An
        ' empty table inserts nothing and returns 0.
        For Each Row As DataRow In ds.Tables(TableName).Rows
            For Each columnName As String In columnInfos
                Select Case columnName
                    Case "@JimushoID"
                        ' Both key columns come from the arguments, not from the row. A row
                        ' holding JimushoID "A" is therefore stored under jimushoID "B" if "B" was
                        ' passed in.
                        Parameters.Items("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        Parameters.Items("@NaibuID").Value = naibuID
                    Case Else
                        ' Every other column is read from the row by its parameter name with all
                        ' "@" removed; for example, "@X" reads Row("X"). A name with no matching
                        ' DataColumn throws.
                        Parameters.Items(columnName).Value = Row(columnName.Replace("@", ""))
                End Select
            Next
            If (con Is Nothing) Then
                affectedRowTotal += Me.ExecInsert(SQL, Parameters, dataVersion)
            Else
                affectedRowTotal += Me.ExecInsert(con, trans, SQL, Parameters, dataVersion)
            End If
        Next
        Return affectedRowTotal
    End Function
    ''' <summary>
    ''' Deletes by the key values held in each row, so one data set can remove several keys. A
    ''' repeated key is deleted again, and its row count is still added to the total.
    ''' </summary>
    Public Function DeleteInfo(ByVal ds As Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Dim Parameters As New ParameterCollection
        Parameters.Add("@JimushoID")
        Parameters.Add("@NaibuID")
        Dim SQL As String = Me.GetDeleteSQL(TableName, Parameters)

        Dim affectedRowTotal As Integer = 0 '更新行数の初期化
        For Each Row As DataRow In ds.Tables(TableName).Rows
            Parameters.Items("@JimushoID").Value = NullReplace.NStr(Row("JimushoID"))
            Parameters.Items("@NaibuID").Value = NullReplace.NInt(Row("NaibuID"))
            If (con Is Nothing) Then
                affectedRowTotal += Me.ExecDelete(SQL, Parameters, dataVersion)
            Else
                affectedRowTotal += Me.ExecDelete(con, trans, SQL, Parameters, dataVersion)
            End If
        Next
        Return affectedRowTotal
    End Function
    ''' <summary>
    ''' Removes every row stored under the given key in a single statement and returns the count
    ''' reported by ExecDelete.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As  _
SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Dim Parameters As New ParameterCollection()
        'Where句用パラメータの設定 
        Parameters.Add("@JimushoID", JimushoID)
        Parameters.Add("@NaibuID", NaibuID)
        Dim SQL As String = Me.GetDeleteSQL(TableName, Parameters)  'SQLの取得
        If con Is Nothing Then
            Return ExecDelete(SQL, Parameters, DataVersion)  'SQLの実行
        Else
            Return ExecDelete(con, trans, SQL, Parameters, DataVersion)  'SQLの実行
        End If
    End Function
End Class
