' Three data access classes follow one pattern, each for its own table: they read, insert and
' delete rows keyed by JimushoID and NaibuID. The SQL comes from DacBase helpers and runs either
' without a connection argument or on the caller's connection and transaction. SelectInfo fills a
' typed DataSet built by GetResultDataSet. InsertInfo and the row-based DeleteInfo run one
' statement per DataRow and add up the counts returned. Shz6ShuTeiOutResultDac calls a list of
' such classes through ShzDacInterface and merges each SelectInfo result into the DataSet its
' TypeDataSetId selects inside one result object.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

#Region " Shz6ShuFhyo5_2KaniDac Class "
''' <summary>
''' Shz6ShuFhyo5_2KaniTable Data Access Class
''' </summary>
<ClassVersion("10.2.0")>
Public Class Shz6ShuFhyo5_2KaniDac : Inherits DacBase : Implements ShzDacInterface
    ''' <summary>
    ''' InsertInfo and the row-based DeleteInfo also read ds.Tables by this name, so the DataSet
    ''' passed to them must hold a table named exactly this; otherwise the Rows access fails on
    ''' Nothing.
    ''' </summary>
    Private Const TableName As String = "T_Shz6ShuFhyo5_2Kani"

    ''' <summary>
    ''' Shz6ShuTeiOutResultDac passes this string to FindDataSet, and the result of SelectInfo is
    ''' merged into the DataSet found for it.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "Shz6ShuFhyo5_2KaniData"
        End Get
    End Property

    Public Function SelectInfo(ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet _
        Implements ShzDacInterface.SelectInfo

        ' Both keys are bound with their values here, and the same collection goes to GetSelectSQL
        ' and to ExecSelect, so the statement and its execution share these parameter names.
        Dim prms As New DacBase.ParameterCollection
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        Dim sql As String = Me.GetSelectSQL(New Shz6ShuFhyo5_2KaniData, prms, TableName)
        ' With no connection, the DacBase overload without one is used and trans is ignored; with
        ' a connection, the query runs on it together with trans, so a caller can read inside its
        ' own open transaction.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, prms, AddressOf Me.GetResultDataSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, prms, AddressOf Me.GetResultDataSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Called by ExecSelect through the delegate; each call builds a new empty typed DataSet.
    ''' CaseSensitive = True makes string comparisons in its tables, such as Select filters and
    ''' unique constraints, treat upper and lower case as different.
    ''' </summary>
    Private Function GetResultDataSet() As DataSet
        ' 結果セット
        Dim ds As New Shz6ShuFhyo5_2KaniData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' Inserts every row of ds.Tables(TableName) with one statement each and returns the sum of the
    ''' ExecInsert results; an empty table runs nothing and returns 0.
    ''' </summary>
    Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.InsertInfo

        Dim prms As New DacBase.ParameterCollection
        Dim sql As String = Me.GetInsertSQL(ds, TableName)

        ' The names are handled as "@"-prefixed, which is why the loop matches "@JimushoID" and
        ' strips "@" to read the row. Each name becomes one parameter, created once and reused for
        ' every row.
        Dim cols As ArrayList = Me.GetColumnInfos(ds, False, TableName)
        For Each col As String In cols
            prms.Add(col)
        Next

        Dim Cnt As Integer = 0
        Dim dr As DataRow
        ' Every parameter is assigned again on each pass, so no value from one row carries into
        ' the next.
        For Each dr In ds.Tables(TableName).Rows
            For Each col As String In cols
                Select Case col
                    ' The key columns take the method's arguments, not the row's values, so all
                    ' rows are written under the jimushoID and naibuID passed in, whatever keys
                    ' the DataSet holds.
                    Case "@JimushoID"
                        prms.Item("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        prms.Item("@NaibuID").Value = naibuID
                    Case Else
                        ' Replace removes every "@", so for example "@ColA" reads row column
                        ' "ColA"; the row value is bound as stored, DBNull.Value included.
                        prms.Item(col).Value = dr(col.Replace("@", ""))
                End Select
            Next

            ' When con and trans are given, all rows run on the caller's connection and
            ' transaction, so the caller decides whether they are committed together.
            If con Is Nothing Then
                Cnt += Me.ExecInsert(sql, prms, dataVersion)
            Else
                Cnt += Me.ExecInsert(con, trans, sql, prms, dataVersion)
            End If
        Next

        Return Cnt
    End Function

    ''' <summary>
    ''' Deletes by the keys held in each row, one statement per row, and returns the summed counts.
    ''' Unlike InsertInfo, the keys come from the rows themselves, so rows carrying different
    ''' JimushoID/NaibuID pairs delete each pair.
    ''' </summary>
    Public Function DeleteInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim prms As New DacBase.ParameterCollection
        ' Both parameters are added empty; the single statement built below is reused, and its
        ' values are filled row by row.
        prms.Add("@JimushoID")
        prms.Add("@NaibuID")

        Dim sql As String = Me.GetDeleteSQL(TableName, prms)
        Dim Cnt As Integer = 0

        Dim dr As DataRow
        For Each dr In ds.Tables(TableName).Rows
            ' Unlike the data columns in InsertInfo, these keys pass through NullReplace.NStr and
            ' NInt before binding rather than being bound as stored.
            prms.Item("@JimushoID").Value = NullReplace.NStr(dr("JimushoID"))
            prms.Item("@NaibuID").Value = NullReplace.NInt(dr("NaibuID"))
            If con Is Nothing Then
                Cnt += Me.ExecDelete(sql, prms, dataVersion)
            Else
                Cnt += Me.ExecDelete(con, trans, sql, prms, dataVersion)
            End If
        Next
        Return Cnt
    End Function

    ''' <summary>
    ''' Deletes by the two given keys with one statement and returns ExecDelete's count directly; no
    ''' DataSet is needed.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim prms As New DacBase.ParameterCollection
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        Dim sql As String = Me.GetDeleteSQL(TableName, prms)
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If
    End Function

End Class
#End Region

#Region " Shz6ShuFhyo5KaniDac Class "
''' <summary>
''' Shz6ShuFhyo5KaniTable Data Access Class
''' </summary>
<ClassVersion("10.2.0")>
Public Class Shz6ShuFhyo5KaniDac : Inherits DacBase : Implements ShzDacInterface
    ''' <summary>
    ''' Same role as the table name in Shz6ShuFhyo5_2KaniDac; the insert and row-based delete
    ''' require a table of this name in the DataSet.
    ''' </summary>
    Private Const TableName As String = "T_Shz6ShuFhyo5Kani"

    ''' <summary>
    ''' Used by Shz6ShuTeiOutResultDac to find where this class's SelectInfo result is merged.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "Shz6ShuFhyo5KaniData"
        End Get
    End Property

    Public Function SelectInfo(ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet _
        Implements ShzDacInterface.SelectInfo

        Dim prms As New DacBase.ParameterCollection
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' The typed DataSet instance passed here is Shz6ShuFhyo5KaniData, the same type
        ' GetResultDataSet builds for the result.
        Dim sql As String = Me.GetSelectSQL(New Shz6ShuFhyo5KaniData, prms, TableName)
        If con Is Nothing Then
            Return Me.ExecSelect(sql, prms, AddressOf Me.GetResultDataSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, prms, AddressOf Me.GetResultDataSet, DataVersion)
        End If
    End Function

    Private Function GetResultDataSet() As DataSet
        ' 結果セット
        Dim ds As New Shz6ShuFhyo5KaniData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' Same steps as the insert of Shz6ShuFhyo5_2KaniDac: one statement per row, keys taken from
    ''' the arguments and the summed count returned.
    ''' </summary>
    Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.InsertInfo

        Dim prms As New DacBase.ParameterCollection
        Dim sql As String = Me.GetInsertSQL(ds, TableName)

        Dim cols As ArrayList = Me.GetColumnInfos(ds, False, TableName)
        For Each col As String In cols
            prms.Add(col)
        Next

        Dim Cnt As Integer = 0
        Dim dr As DataRow
        For Each dr In ds.Tables(TableName).Rows
            For Each col As String In cols
                Select Case col
                    ' Row values for the key columns are ignored here as well; the arguments win.
                    Case "@JimushoID"
                        prms.Item("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        prms.Item("@NaibuID").Value = naibuID
                    Case Else
                        prms.Item(col).Value = dr(col.Replace("@", ""))
                End Select
            Next

            If con Is Nothing Then
                Cnt += Me.ExecInsert(sql, prms, dataVersion)
            Else
                Cnt += Me.ExecInsert(con, trans, sql, prms, dataVersion)
            End If
        Next

        Return Cnt
    End Function

    ''' <summary>
    ''' Keys come from each row after NullReplace, and the counts are summed; an empty table returns
    ''' 0.
    ''' </summary>
    Public Function DeleteInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim prms As New DacBase.ParameterCollection
        prms.Add("@JimushoID")
        prms.Add("@NaibuID")

        Dim sql As String = Me.GetDeleteSQL(TableName, prms)
        Dim Cnt As Integer = 0

        Dim dr As DataRow
        For Each dr In ds.Tables(TableName).Rows
            prms.Item("@JimushoID").Value = NullReplace.NStr(dr("JimushoID"))
            prms.Item("@NaibuID").Value = NullReplace.NInt(dr("NaibuID"))
            If con Is Nothing Then
                Cnt += Me.ExecDelete(sql, prms, dataVersion)
            Else
                Cnt += Me.ExecDelete(con, trans, sql, prms, dataVersion)
            End If
        Next
        Return Cnt
    End Function

    ''' <summary>
    ''' Single delete by the given pair, on the caller's connection when one is passed.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim prms As New DacBase.ParameterCollection
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        Dim sql As String = Me.GetDeleteSQL(TableName, prms)
        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If
    End Function

End Class
#End Region

#Region " Shz6ShuShinkokushoKaniDac Class "
''' <summary>
''' Shz6ShuShinkokushoKaniTable Data Access Class
''' </summary>
<ClassVersion("10.2.0")>
Public Class Shz6ShuShinkokushoKaniDac : Inherits DacBase : Implements ShzDacInterface
    ''' <summary>
    ''' Table read and written by this class; DataSets passed to InsertInfo and the row-based
    ''' DeleteInfo must use this name.
    ''' </summary>
    Private Const TableName As String = "T_Shz6ShuShinkokushoKani"

    Public ReadOnly Property TypeDataSetId As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "Shz6ShuShinkokushoKaniData"
        End Get
    End Property

    Public Function SelectInfo(ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet _
        Implements ShzDacInterface.SelectInfo

        Dim prms As New DacBase.ParameterCollection
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' The statement is built from Shz6ShuShinkokushoKaniData and the two key parameters,
        ' matching the type GetResultDataSet returns.
        Dim sql As String = Me.GetSelectSQL(New Shz6ShuShinkokushoKaniData, prms, TableName)
        If con Is Nothing Then
            Return Me.ExecSelect(sql, prms, AddressOf Me.GetResultDataSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, prms, AddressOf Me.GetResultDataSet, DataVersion)
        End If
    End Function

    Private Function GetResultDataSet() As DataSet
        ' 結果セット
        Dim ds As New Shz6ShuShinkokushoKaniData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' Writes each row of T_Shz6ShuShinkokushoKani under the given jimushoID and naibuID and sums
    ''' the insert counts.
    ''' </summary>
    Public Function InsertInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.InsertInfo

        Dim prms As New DacBase.ParameterCollection
        Dim sql As String = Me.GetInsertSQL(ds, TableName)

        Dim cols As ArrayList = Me.GetColumnInfos(ds, False, TableName)
        For Each col As String In cols
            prms.Add(col)
        Next

        Dim Cnt As Integer = 0
        Dim dr As DataRow
        For Each dr In ds.Tables(TableName).Rows
            For Each col As String In cols
                Select Case col
                    Case "@JimushoID"
                        prms.Item("@JimushoID").Value = jimushoID
                    Case "@NaibuID"
                        prms.Item("@NaibuID").Value = naibuID
                    Case Else
                        ' Any other column is read from the row under its name with "@" removed.
                        prms.Item(col).Value = dr(col.Replace("@", ""))
                End Select
            Next

            If con Is Nothing Then
                Cnt += Me.ExecInsert(sql, prms, dataVersion)
            Else
                Cnt += Me.ExecInsert(con, trans, sql, prms, dataVersion)
            End If
        Next

        Return Cnt
    End Function

    Public Function DeleteInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim prms As New DacBase.ParameterCollection
        prms.Add("@JimushoID")
        prms.Add("@NaibuID")

        Dim sql As String = Me.GetDeleteSQL(TableName, prms)
        Dim Cnt As Integer = 0

        Dim dr As DataRow
        ' One delete per row, keyed by that row's own JimushoID and NaibuID.
        For Each dr In ds.Tables(TableName).Rows
            prms.Item("@JimushoID").Value = NullReplace.NStr(dr("JimushoID"))
            prms.Item("@NaibuID").Value = NullReplace.NInt(dr("NaibuID"))
            If con Is Nothing Then
                Cnt += Me.ExecDelete(sql, prms, dataVersion)
            Else
                Cnt += Me.ExecDelete(con, trans, sql, prms, dataVersion)
            End If
        Next
        Return Cnt
    End Function

    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As Integer _
        Implements ShzDacInterface.DeleteInfo

        Dim prms As New DacBase.ParameterCollection
        prms.Add("@JimushoID", JimushoID)
        prms.Add("@NaibuID", NaibuID)

        ' The statement filters on the two parameters added above, whose values are already set.
        Dim sql As String = Me.GetDeleteSQL(TableName, prms)

        If con Is Nothing Then
            Return Me.ExecDelete(sql, prms, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
        End If
    End Function

End Class
#End Region

''' <summary>
''' Collects the data of one client into a single Shz6ShuTeiOutResultData by running SelectInfo on
''' many data access classes and merging each result.
''' </summary>
<ClassVersion("11.1.0")>
Public Class Shz6ShuTeiOutResultDac : Inherits DacBase

    Public Function SelectData(userContext As UserContextData) As Shz6ShuTeiOutResultData
        Dim res As New Shz6ShuTeiOutResultData
        Dim dacs As New ArrayList
        ' CreateInstance is called before any FindDataSet call in the loop below.
        res.CreateInstance()

        ' Classes are queried in the order they are added here. Each must implement
        ' ShzDacInterface, because the loop converts every element to that interface and one that
        ' does not throws InvalidCastException.
        dacs.Add(New ShzKomonsakiInfoDac)
        dacs.Add(New ShzKomonsakiKeiriTantoshaDac)
        dacs.Add(New ShzBaseDac)
        dacs.Add(New ShzKanpuMeisaishoDac)
        dacs.Add(New ShzKanpuShisanDac)
        dacs.Add(New ShzKanpuShiireKingakuDac)
        dacs.Add(New ShzKanpuYushutsuDac)

        dacs.Add(New Shz8perFhyo1IppanDac)
        dacs.Add(New Shz8perFhyo2IppanDac)
        dacs.Add(New Shz8perFhyo2_2IppanDac)
        dacs.Add(New Shz8perFhyo4KaniDac)
        dacs.Add(New Shz8perFhyo5KaniDac)
        dacs.Add(New Shz8perFhyo5_2KaniDac)
        dacs.Add(New Shz8perShinkokushoIppanDac)
        dacs.Add(New Shz8perShinkokushoKaniDac)
        dacs.Add(New Shz8perJigyoKazeiDac)
        dacs.Add(New Shz8perNogyoKazeiDac)
        dacs.Add(New Shz8perFudosanKazeiDac)
        dacs.Add(New Shz8perKazeiUriageDac)
        dacs.Add(New Shz8perKazeiShiireDac)

        dacs.Add(New Shz6ShuFhyo5KaniDac)
        dacs.Add(New Shz6ShuFhyo5_2KaniDac)
        dacs.Add(New Shz6ShuShinkokushoKaniDac)

        dacs.Add(New ShzV272JigyoKazeiDac)
        dacs.Add(New ShzV272NogyoKazeiDac)
        dacs.Add(New ShzV272FudosanKazeiDac)
        dacs.Add(New ShzV272KazeiUriageDac)
        dacs.Add(New ShzV272KazeiShiireDac)

        For Each dac As ShzDacInterface In dacs
            ' Every query uses userContext.JimushoID and userContext.Komonsaki.NaibuID, no
            ' connection or transaction, and DataVersion 2005. Its DataSet is merged into the one
            ' FindDataSet returns for the class's TypeDataSetId.
            res.FindDataSet(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 2005))
        Next
        dacs = Nothing

        ' The result holds the merged data of all classes in the list.
        Return res
    End Function
End Class
