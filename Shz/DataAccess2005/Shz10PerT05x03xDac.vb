' Reads, inserts and deletes rows of the T_Shz10PerT05x03x table for one JimushoID and NaibuID
' pair through the DacBase helpers, and implements ShzDacInterface so generic callers can drive
' it. Select loads rows into a new Shz10PerT05x03xData. Insert copies every row of the dataset's
' table using parameters named after its columns. Delete works either from the keys stored in a
' dataset's rows or from keys passed in. Each method runs on its own connection when con is
' Nothing, and otherwise on the caller's connection and transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
'''   ２０１１年11月1日から使用　事業別　様式第10−(５の三)号
'''
'''   収入金額から仕入金額等を控除する方法により計算する事業所得等の事業所得等の金額に関する明細書
'''   DAC
''' </summary>
''' <remarks></remarks>
Public Class Shz10PerT05x03xDac
    Inherits DacBase
    Implements ShzDacInterface

    ''' <summary>
    ''' SQL generation, column lookup and the dataset table each method reads rows from all share
    ''' this name, so the typed dataset must hold a table with exactly this name.
    ''' </summary>
    Private Const TableName As String = "T_Shz10PerT05x03x"

    ''' <summary>
    ''' Callers use this key to locate the matching dataset inside a larger result object, so it
    ''' must name this class's typed dataset.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "Shz10PerT05x03xData"
        End Get
    End Property

    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo
        Dim Params As New DacBase.ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        ' The SQL is built from the typed dataset's shape together with the two key parameters.
        ' GetResultDataSet is passed as a delegate, so results land in a fresh, case-sensitive
        ' Shz10PerT05x03xData.
        Dim sql As String = GetSelectSQL(New Shz10PerT05x03xData, Params, TableName)
        ' With no connection the base class opens its own; otherwise the query joins the caller's
        ' connection and transaction, and the transaction may itself be Nothing.
        If con Is Nothing Then
            Return ExecSelect(sql, Params, AddressOf GetResultDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, Params, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    Private Function GetResultDataSet() As DataSet
        Dim ds As New Shz10PerT05x03xData
        ds.CaseSensitive = True
        Return ds
    End Function

    Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        Dim Params As New DacBase.ParameterCollection
        Dim sql As String
        Dim cols As ArrayList
        Dim rcnt As Integer

        sql = GetInsertSQL(ds, TableName)

        ' Parameter names come back prefixed with @. One parameter per column is created once, and
        ' its value is overwritten for each row.
        cols = GetColumnInfos(ds, False, TableName)
        For Each colname As String In cols
            Params.Add(colname)
        Next

        rcnt = 0
        For Each row As DataRow In ds.Tables(TableName).Rows

            For Each colname As String In cols
                'パラメータに値をセット
                Select Case colname
                    ' The key columns take the method's arguments rather than the row's values, so
                    ' every inserted row is stamped with the caller's JimushoID and NaibuID.
                    Case "@JimushoID"
                        Params("@JimushoID").Value = jimushoID               'ユーザー情報の値をセット
                    Case "@NaibuID"
                        Params("@NaibuID").Value = naibuID               'ユーザー情報の値をセット
                    ' Other values come from the row column named like the parameter without @;
                    ' for example, @Col1 reads row("Col1").
                    Case Else
                        Params(colname).Value = row(colname.Replace("@", ""))
                End Select
            Next

            If con Is Nothing Then
                rcnt += ExecInsert(sql, Params, dataVersion)
            Else
                rcnt += ExecInsert(con, trans, sql, Params, dataVersion)
            End If
        Next

        ' This is the sum of what each insert reports, so a table with no rows inserts nothing and
        ' returns 0.
        Return rcnt
    End Function

    Public Function DeleteInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Dim Params As New DacBase.ParameterCollection
        Params.Add("@JimushoID")
        Params.Add("@NaibuID")

        Dim dr As DataRow
        Dim rcnt As Integer
        Dim sql As String

        sql = GetDeleteSQL(TableName, Params)

        rcnt = 0
        ' One delete runs per row with that row's keys, so duplicate keys in the table repeat the
        ' same delete.
        For Each dr In ds.Tables(TableName).Rows
            Params("@JimushoID").Value = NullReplace.NStr(dr("JimushoID"))
            Params("@NaibuID").Value = NullReplace.NInt(dr("NaibuID"))
            If con Is Nothing Then
                rcnt += ExecDelete(sql, Params, dataVersion)
            Else
                rcnt += ExecDelete(con, trans, sql, Params, dataVersion)
            End If
        Next
        Return rcnt
    End Function

    ''' <summary>
    ''' Deletes by the supplied keys in a single call and returns the count ExecDelete reports,
    ''' without needing a dataset.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Dim Params As New DacBase.ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Dim sql As String = GetDeleteSQL(TableName, Params)
        If con Is Nothing Then
            Return ExecDelete(sql, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, Params, DataVersion)
        End If
    End Function

End Class
