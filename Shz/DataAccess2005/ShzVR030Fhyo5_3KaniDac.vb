' Reads, inserts and deletes rows of the T_ShzVR030Fhyo5_3Kani table for one office ID and
' internal number, implementing ShzDacInterface so callers can handle it like the other table
' DACs. Every method fills a DacBase.ParameterCollection, asks the base class for the SQL text,
' and then runs it. When no connection is given it uses the overload without one; otherwise it
' uses the caller's connection and transaction. Inserts and dataset-driven deletes run one
' statement per DataRow and add up the counts that come back.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data.SqlClient

Public Class ShzVR030Fhyo5_3KaniDac
    Inherits DacBase
    Implements ShzDacInterface

    ''' <summary>
    ''' Used both to generate the SQL and to look up the table inside a passed DataSet, so that
    ''' table must carry exactly this name.
    ''' </summary>
    Const TableName As String = "T_ShzVR030Fhyo5_3Kani"

    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' ShzVR030TeiOutResultDac passes this key to FindDataSet to reach the matching typed
            ' dataset in its result container.
            Return "ShzVR030Fhyo5_3KaniData"
        End Get
    End Property

    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo
        Dim prams As New DacBase.ParameterCollection()

        prams.Add("@JimushoID", JimushoID)
        prams.Add("@NaibuID", NaibuID)

        ' GetResultDataSet is passed as a delegate, so ExecSelect can obtain the typed dataset it
        ' returns.
        Dim sql As String = Me.GetSelectSQL(New ShzVR030Fhyo5_3KaniData(), prams, TableName)
        ' A Nothing connection picks the overload without one; otherwise the select joins the
        ' caller's open connection and transaction.
        If con Is Nothing Then
            Return ExecSelect(sql, prams, AddressOf GetResultDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, prams, AddressOf GetResultDataSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 規定のデータセットを戻す
    ''' </summary>
    ''' <returns>DataSet</returns>
    Private Function GetResultDataSet() As DataSet
        Dim ds As New ShzVR030Fhyo5_3KaniData()
        ' String comparisons inside the dataset become case-sensitive, so values that differ only
        ' in case are treated as distinct.
        ds.CaseSensitive = True
        Return ds
    End Function

    Public Function InsertInfo(ByVal jimushoID As String, _
                              ByVal naibuID As Integer, _
                              ByVal ds As System.Data.DataSet, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo

        Dim prams As New DacBase.ParameterCollection

        Dim sql As String = Me.GetInsertSQL(ds, TableName)

        Dim colList As ArrayList = Me.GetColumnInfos(ds, False, TableName)

        ' One parameter per column name from GetColumnInfos; the names carry an @ that is stripped
        ' again when the row is read below.
        For Each colName As String In colList
            prams.Add(colName)
        Next

        Dim cnt As Integer = 0
        ' The same parameter collection is reused for every row, and each value is overwritten
        ' before that row's insert; an empty table runs nothing and returns 0.
        For Each dr As DataRow In ds.Tables(TableName).Rows
            For Each colName As String In colList

                ' The key columns always take the method arguments rather than the row's own
                ' values, so the rows are stored under the caller's key.
                Select Case colName
                    Case "@JimushoID"
                        '事務所ID
                        prams.Items("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        '一連No
                        prams.Items("@NaibuID").Value = naibuID
                    Case Else
                        ' Replace removes every @ in the name, so parameter @Col1 reads column
                        ' Col1 of the current row.
                        prams.Items(colName).Value = dr(colName.Replace("@", ""))
                End Select

            Next
            If con Is Nothing Then
                cnt += ExecInsert(sql, prams, dataVersion)
            Else
                cnt += ExecInsert(con, trans, sql, prams, dataVersion)
            End If

        Next

        ' Sum of the per-row results, e.g. three rows each reporting 1 give 3.
        Return cnt
    End Function

    ''' <summary>
    ''' 各テーブルより削除を行う
    ''' </summary>
    ''' <param name="ds">削除するデータセット</param>
    ''' <param name="dataVersion">対象となるデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Dim prams As New DacBase.ParameterCollection
        prams.Add("@JimushoID")
        prams.Add("@NaibuID")

        ' One statement shared by every row, keyed on the two columns whose values are set per row
        ' below.
        Dim sql As String = Me.GetDeleteSQL(TableName, prams)

        Dim cnt As Integer = 0
        ' Each row deletes by its own JimushoID and NaibuID, so a key that appears in two rows is
        ' deleted twice.
        For Each dr As DataRow In ds.Tables(TableName).Rows
            prams.Items("@JimushoID").Value = NullReplace.NStr(dr("JimushoID"))
            prams.Items("@NaibuID").Value = NullReplace.NInt(dr("NaibuID"))

            If con Is Nothing Then
                cnt += ExecDelete(sql, prams, dataVersion)
            Else
                cnt += ExecDelete(con, trans, sql, prams, dataVersion)
            End If
        Next

        Return cnt
    End Function
    ''' <summary>
    ''' DBよりの削除
    ''' </summary>
    ''' <returns></returns>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        Dim prams As New DacBase.ParameterCollection()

        prams.Add("@JimushoID", JimushoID)
        prams.Add("@NaibuID", NaibuID)

        ' Single delete for the given key pair, with no dataset needed; the value from ExecDelete
        ' is returned as it is.
        Dim sql As String = GetDeleteSQL(TableName, prams)

        If con Is Nothing Then
            Return ExecDelete(sql, prams, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, prams, DataVersion)
        End If
    End Function
End Class
