' Reads and writes rows of the T_ShzBase table for one office ID and internal ID, building SQL
' through DacBase helpers and a ParameterCollection. Each public method runs on the given
' connection and transaction when con is supplied, and otherwise through the DacBase overloads
' that take no connection. Implementing ShzDacInterface lets callers such as
' Shz8PerYoshikiSelectResultDac handle this table alongside the others in a list. They pair the
' key-based DeleteInfo with InsertInfo and find the matching DataSet through TypeDataSetId.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' ShzBaseテーブル 操作用Dac
''' </summary>
<ClassVersion("1.5.0")>
Public Class ShzBaseDac
  Inherits DacBase
  Implements ShzDacInterface

  ''' <summary>
  ''' Used for every generated statement and as the DataTable name looked up in the DataSet passed
  ''' to InsertInfo and to the row-based DeleteInfo.
  ''' </summary>
  Private Const TableName As String = "T_ShzBase"

  ''' <summary>
  ''' テーブルに対応するシートモデルのDataSetクラス名を取得する
  ''' </summary>
  ''' <returns>DataSetクラス名</returns>
  Public ReadOnly Property TypeDataSetId As String Implements ShzDacInterface.TypeDataSetId
    Get
      ' Callers pass this string to the result container's FindDataSet to get the rows to insert,
      ' so it must match the name under which that container holds this table.
      Return "ShzBaseData"
    End Get
  End Property

  ''' <summary>ShzBaseテーブル 選択処理</summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  ''' <returns>データセット</returns>
  Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As DataSet _
                               Implements ShzDacInterface.SelectInfo

    Dim pc As New ParameterCollection
    'パラメータの設定
    pc.Add("@JimushoID", JimushoID)
    pc.Add("@NaibuID", NaibuID)

    'SQL文の生成
    Dim sql As String = MyBase.GetSelectSQL(New ShzBaseData, pc, TableName)

    ' Only con is checked, so a transaction given without a connection is not used.
    If con Is Nothing Then
      ' GetResultDataSet is passed as a factory so the rows come back in a ShzBaseData rather than
      ' an untyped DataSet.
      Return MyBase.ExecSelect(sql, pc, AddressOf GetResultDataSet, DataVersion)
    Else
      Return MyBase.ExecSelect(con, trans, sql, pc, AddressOf GetResultDataSet, DataVersion)
    End If

  End Function

  Private Function GetResultDataSet() As DataSet
    Dim ds As New ShzBaseData
    ' Makes string comparisons in the returned DataSet, such as filters and sorts, case-sensitive.
    ds.CaseSensitive = True
    Return ds
  End Function

  Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
                             ByVal ds As DataSet, _
                             Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                             Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                             Optional ByVal dataVersion As Integer = 0) As Integer _
                             Implements ShzDacInterface.InsertInfo

    Dim pc As New ParameterCollection

    'SQL文の生成
    Dim sql As String = MyBase.GetInsertSQL(ds, TableName)

    '更新対象カラムをInsert登録
    Dim columns As ArrayList = MyBase.GetColumnInfos(ds, False, TableName)

    'パラメータ collection に 追加
    For Each col As String In columns
      ' Parameter names are column names prefixed with "@"; the Case Else below strips the "@" to
      ' read the matching column of the row.
      pc.Add(col)
    Next

    Dim InsertCount As Integer = 0

    Dim dr As DataRow
    ' Runs one insert per row of the T_ShzBase table in ds and returns the sum of the counts
    ' ExecInsert reports; an empty table inserts nothing and returns 0.
    For Each dr In ds.Tables(TableName).Rows

      '各カラムの値をセット
      Dim val As String
      For Each val In columns

        ' Key columns take the method's arguments instead of the row's values; for example, a row
        ' carrying NaibuID 5 inserted with naibuID 7 is stored under 7.
        Select Case val
          Case "@JimushoID"
            pc("@JimushoID").Value = jimushoID
          Case "@NaibuID"
            pc("@NaibuID").Value = naibuID
          Case Else
            'カラムの値をセット
            pc(val).Value = dr(val.Replace("@", ""))
        End Select
      Next

      If con Is Nothing Then
        InsertCount += MyBase.ExecInsert(sql, pc, dataVersion)
      Else
        InsertCount += MyBase.ExecInsert(con, trans, sql, pc, dataVersion)
      End If

    Next

    Return InsertCount

  End Function

  ''' <summary>
  ''' Deletes by the JimushoID and NaibuID read from each row of ds, running one delete per row and
  ''' summing the reported counts.
  ''' </summary>
  Public Overloads Function DeleteInfo(ByVal ds As DataSet, _
                             Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                             Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                             Optional ByVal dataVersion As Integer = 0) As Integer _
                             Implements ShzDacInterface.DeleteInfo


    Dim pc As New ParameterCollection
    pc.Add("@JimushoID")
    pc.Add("@NaibuID")

    'SQL文の生成
    Dim sql As String = MyBase.GetDeleteSQL(TableName, pc)

    Dim DeleteCount As Integer = 0
    For Each dr As DataRow In ds.Tables(TableName).Rows
      pc("@JimushoID").Value = NullReplace.NStr(dr("JimushoID"))
      pc("@NaibuID").Value = NullReplace.NInt(dr("NaibuID"))
      If con Is Nothing Then
        DeleteCount += MyBase.ExecDelete(sql, pc, dataVersion)
      Else
        DeleteCount += MyBase.ExecDelete(con, trans, sql, pc, dataVersion)
      End If
    Next

    Return DeleteCount

  End Function

  ''' <summary>
  ''' テーブルより選択した事務所、申告単位IDのデータを削除する
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer _
                               Implements ShzDacInterface.DeleteInfo

    ' Deletes the rows for the given keys in a single statement; this is the overload the
    ' DeleteInsert subs call to clear a client's rows before inserting.
    Dim pc As New ParameterCollection
    pc.Add("@JimushoID", JimushoID)
    pc.Add("@NaibuID", NaibuID)

    'SQL文の生成
    Dim sql As String = MyBase.GetDeleteSQL(TableName, pc)

    If con Is Nothing Then
      Return MyBase.ExecDelete(sql, pc, DataVersion)
    Else
      Return MyBase.ExecDelete(con, trans, sql, pc, DataVersion)
    End If

  End Function

End Class
