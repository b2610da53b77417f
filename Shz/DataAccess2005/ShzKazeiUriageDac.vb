' Reads, deletes and inserts rows of the T_ShzKazeiUriage%NENDO% table, and every statement
' addresses rows by the pair JimushoID and NaibuID. Each public method builds its SQL text, fills
' a DacBase.ParameterCollection and hands both to the inherited ExecSelect, ExecDelete or
' ExecInsert. It picks the overload that takes the caller's SqlConnection and SqlTransaction only
' when a connection is supplied. SelectInfo passes GetShzKazeiUriage as the builder for the
' DataSet it returns. The DataSet-based DeleteInfo and InsertInfo read rows from a table named
' T_ShzKazeiUriage, the same name that builder creates. No state is kept between calls, and
' DataVersion is forwarded unchanged to every base call.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>課税売上高</summary>
<ClassVersion("1.0.0")> _
Public Class ShzKazeiUriageDac
    Inherits DacBase
    Implements ShzDacInterface

    ''' <summary>
    ''' Returns a constant identifier for ShzDacInterface. It differs both from the table name in
    ''' the SQL and from the table name created in GetShzKazeiUriage.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzKazeiUriageData"
        End Get
    End Property

    ''' <summary>課税売上高データの取得</summary>
    Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo
        Try
            Dim prms As New DacBase.ParameterCollection
            Dim Sql As New System.Text.StringBuilder

            ' Selects every column that InsertInfo writes, plus RowVersion, which InsertInfo never
            ' supplies; a column added to the table must be added here and in both lists of
            ' InsertInfo to round-trip.
            Sql.Append("SELECT ")
            Sql.Append("	JimushoID, ")
            Sql.Append("	NaibuID, ")
            Sql.Append("	KazeiUriageKingaku1, ")
            Sql.Append("	KazeiUriageKingaku1Kbn, ")
            Sql.Append("	KazeiUriageKingaku2, ")
            Sql.Append("	KazeiUriageKingaku2Kbn, ")
            Sql.Append("	KazeiUriageKingaku3, ")
            Sql.Append("	KazeiUriageKingaku4, ")
            Sql.Append("	KazeiUriageKingaku4Kbn, ")
            Sql.Append("	KazeiUriageKingaku5, ")
            Sql.Append("	KazeiUriageKingaku5Kbn, ")
            Sql.Append("	KazeiUriageKingaku6, ")
            Sql.Append("	KazeiUriageKingaku7, ")
            Sql.Append("	KazeiUriageKingaku7Kbn, ")
            Sql.Append("	KazeiUriageKingaku8, ")
            Sql.Append("	KazeiUriageKingaku8Kbn, ")
            Sql.Append("	KazeiUriageKingaku9, ")
            Sql.Append("	KazeiUriageShotokuName, ")
            Sql.Append("	KazeiUriageKingaku10, ")
            Sql.Append("	KazeiUriageKingaku11, ")
            Sql.Append("	KazeiUriageKingaku12, ")
            Sql.Append("	KazeiUriageKingaku13, ")
            Sql.Append("	KazeiUriageKingaku14, ")
            Sql.Append("	KazeiUriageKingaku15, ")
            Sql.Append("	KazeiUriageKingaku16, ")
            Sql.Append("	KazeiUriageKariuke, ")
            Sql.Append("	KazeiUriage16Zeikomi, ")
            Sql.Append("	KazeiUriageKingaku17, ")
            Sql.Append("	RowVersion, ")
            Sql.Append("	LastUpdateUserID, ")
            Sql.Append("	LastUpdateTime ")
            ' The %NENDO% token stays in the text as written; nothing in this class substitutes
            ' it, so the string reaches the base class with the token intact.
            Sql.Append(" FROM T_ShzKazeiUriage%NENDO% ")
            ' Both key conditions are joined with AND, so only rows matching the exact JimushoID
            ' and NaibuID pair are selected.
            Sql.Append(" WHERE JimushoID = @JimushoID ")
            Sql.Append(" AND   NaibuID   = @NaibuID ")

            Dim strSql As String = Sql.ToString

            ' The key values go in as named parameters and never into the SQL string itself;
            ' NaibuID keeps its Integer type here.
            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)

            ' With no connection, the overload without con/trans is used. When a connection is
            ' given, trans is passed along as is, even if it is Nothing.
            If con Is Nothing Then
                ' AddressOf GetShzKazeiUriage is handed over as a delegate, so the DataSet
                ' container comes from that method rather than being created here.
                Return ExecSelect(strSql, prms, AddressOf GetShzKazeiUriage, DataVersion)
            Else
                Return ExecSelect(con, trans, strSql, prms, AddressOf GetShzKazeiUriage, DataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Deletes by an explicit key pair and returns whatever count ExecDelete reports for the one
    ''' statement.
    ''' </summary>
    Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Try
            Dim prms As New DacBase.ParameterCollection
            Dim Sql As String = ""

            ' Uses the same WHERE as SelectInfo, so it targets exactly the rows SelectInfo would
            ' select for the same pair.
            Sql += "DELETE FROM T_ShzKazeiUriage%NENDO% "
            Sql += "WHERE JimushoID = @JimushoID "
            Sql += "AND   NaibuID   = @NaibuID "

            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(Sql, prms, DataVersion)
            Else
                Return ExecDelete(con, trans, Sql, prms, DataVersion)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Deletes row by row for each DataRow in the DataSet's T_ShzKazeiUriage table, taking the keys
    ''' from that row's JimushoID and NaibuID columns rather than from arguments.
    ''' </summary>
    Function DeleteInfo(ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
        Try
            Dim prms As New DacBase.ParameterCollection
            Dim Sql As String = ""

            Sql += "DELETE FROM T_ShzKazeiUriage%NENDO% "
            Sql += "WHERE JimushoID = @JimushoID "
            Sql += "AND   NaibuID   = @NaibuID "

            ' The parameters are declared once without values, and their Value is overwritten on
            ' every iteration, so each ExecDelete call sees only the current row's keys.
            prms.Add("@JimushoID")
            prms.Add("@NaibuID")

            ' Holds the sum of the per-row results. For three rows whose deletes report 1, 0 and
            ' 1, the method returns 2. An empty table returns 0 without any database call.
            Dim DeleteCount As Integer = 0
            Dim dr As DataRow
            ' If the DataSet has no table of this name, the indexer returns Nothing and .Rows
            ' raises a NullReferenceException, which the Catch rethrows.
            For Each dr In ds.Tables("T_ShzKazeiUriage").Rows
                prms.Item("@JimushoID").Value = dr.Item("JimushoID")
                prms.Item("@NaibuID").Value = dr.Item("NaibuID")

                ' The connection check runs again for each row. With a supplied connection, every
                ' row's delete goes through that same connection and transaction.
                If con Is Nothing Then
                    DeleteCount += ExecDelete(Sql, prms, DataVersion)
                Else
                    DeleteCount += ExecDelete(con, trans, Sql, prms, DataVersion)
                End If
            Next

            Return DeleteCount

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Inserts one record per DataRow in the DataSet's T_ShzKazeiUriage table and returns the
    ''' summed ExecInsert results.
    ''' </summary>
    Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
        Try
            Dim prms As New DacBase.ParameterCollection
            Dim Sql As New System.Text.StringBuilder

            ' The column list and the VALUES list must stay in the same order and length.
            ' RowVersion is absent, so this statement supplies no value for it.
            Sql.Append("INSERT INTO T_ShzKazeiUriage%NENDO% ")
            Sql.Append("( ")
            Sql.Append("	JimushoID, ")
            Sql.Append("	NaibuID, ")
            Sql.Append("	KazeiUriageKingaku1, ")
            Sql.Append("	KazeiUriageKingaku1Kbn, ")
            Sql.Append("	KazeiUriageKingaku2, ")
            Sql.Append("	KazeiUriageKingaku2Kbn, ")
            Sql.Append("	KazeiUriageKingaku3, ")
            Sql.Append("	KazeiUriageKingaku4, ")
            Sql.Append("	KazeiUriageKingaku4Kbn, ")
            Sql.Append("	KazeiUriageKingaku5, ")
            Sql.Append("	KazeiUriageKingaku5Kbn, ")
            Sql.Append("	KazeiUriageKingaku6, ")
            Sql.Append("	KazeiUriageKingaku7, ")
            Sql.Append("	KazeiUriageKingaku7Kbn, ")
            Sql.Append("	KazeiUriageKingaku8, ")
            Sql.Append("	KazeiUriageKingaku8Kbn, ")
            Sql.Append("	KazeiUriageKingaku9, ")
            Sql.Append("	KazeiUriageShotokuName, ")
            Sql.Append("	KazeiUriageKingaku10, ")
            Sql.Append("	KazeiUriageKingaku11, ")
            Sql.Append("	KazeiUriageKingaku12, ")
            Sql.Append("	KazeiUriageKingaku13, ")
            Sql.Append("	KazeiUriageKingaku14, ")
            Sql.Append("	KazeiUriageKingaku15, ")
            Sql.Append("	KazeiUriageKingaku16, ")
            Sql.Append("	KazeiUriageKariuke, ")
            Sql.Append("	KazeiUriage16Zeikomi, ")
            Sql.Append("	KazeiUriageKingaku17, ")
            Sql.Append("	LastUpdateUserID, ")
            Sql.Append("	LastUpdateTime ")
            Sql.Append(")VALUES( ")
            Sql.Append("	@JimushoID, ")
            Sql.Append("	@NaibuID, ")
            Sql.Append("	@KazeiUriageKingaku1, ")
            Sql.Append("	@KazeiUriageKingaku1Kbn, ")
            Sql.Append("	@KazeiUriageKingaku2, ")
            Sql.Append("	@KazeiUriageKingaku2Kbn, ")
            Sql.Append("	@KazeiUriageKingaku3, ")
            Sql.Append("	@KazeiUriageKingaku4, ")
            Sql.Append("	@KazeiUriageKingaku4Kbn, ")
            Sql.Append("	@KazeiUriageKingaku5, ")
            Sql.Append("	@KazeiUriageKingaku5Kbn, ")
            Sql.Append("	@KazeiUriageKingaku6, ")
            Sql.Append("	@KazeiUriageKingaku7, ")
            Sql.Append("	@KazeiUriageKingaku7Kbn, ")
            Sql.Append("	@KazeiUriageKingaku8, ")
            Sql.Append("	@KazeiUriageKingaku8Kbn, ")
            Sql.Append("	@KazeiUriageKingaku9, ")
            Sql.Append("	@KazeiUriageShotokuName, ")
            Sql.Append("	@KazeiUriageKingaku10, ")
            Sql.Append("	@KazeiUriageKingaku11, ")
            Sql.Append("	@KazeiUriageKingaku12, ")
            Sql.Append("	@KazeiUriageKingaku13, ")
            Sql.Append("	@KazeiUriageKingaku14, ")
            Sql.Append("	@KazeiUriageKingaku15, ")
            Sql.Append("	@KazeiUriageKingaku16, ")
            Sql.Append("	@KazeiUriageKariuke, ")
            Sql.Append("	@KazeiUriage16Zeikomi, ")
            Sql.Append("	@KazeiUriageKingaku17, ")
            Sql.Append("	@LastUpdateUserID, ")
            ' LastUpdateTime comes from the database server clock via getdate(), not from the
            ' DataRow, so any LastUpdateTime held in the row is ignored.
            Sql.Append("	getdate() ")
            Sql.Append(") ")

            Dim strSql As String = Sql.ToString

            ' Each name must match a placeholder in the VALUES list above. These are declared once
            ' without values and refilled for each row inside the loop.
            prms.Add("@JimushoID")
            prms.Add("@NaibuID")
            prms.Add("@KazeiUriageKingaku1")
            prms.Add("@KazeiUriageKingaku1Kbn")
            prms.Add("@KazeiUriageKingaku2")
            prms.Add("@KazeiUriageKingaku2Kbn")
            prms.Add("@KazeiUriageKingaku3")
            prms.Add("@KazeiUriageKingaku4")
            prms.Add("@KazeiUriageKingaku4Kbn")
            prms.Add("@KazeiUriageKingaku5")
            prms.Add("@KazeiUriageKingaku5Kbn")
            prms.Add("@KazeiUriageKingaku6")
            prms.Add("@KazeiUriageKingaku7")
            prms.Add("@KazeiUriageKingaku7Kbn")
            prms.Add("@KazeiUriageKingaku8")
            prms.Add("@KazeiUriageKingaku8Kbn")
            prms.Add("@KazeiUriageKingaku9")
            prms.Add("@KazeiUriageShotokuName")
            prms.Add("@KazeiUriageKingaku10")
            prms.Add("@KazeiUriageKingaku11")
            prms.Add("@KazeiUriageKingaku12")
            prms.Add("@KazeiUriageKingaku13")
            prms.Add("@KazeiUriageKingaku14")
            prms.Add("@KazeiUriageKingaku15")
            prms.Add("@KazeiUriageKingaku16")
            prms.Add("@KazeiUriageKariuke")
            prms.Add("@KazeiUriage16Zeikomi")
            prms.Add("@KazeiUriageKingaku17")
            prms.Add("@LastUpdateUserID")

            Dim InsertCount As Integer = 0
            Dim dr As DataRow
            For Each dr In ds.Tables("T_ShzKazeiUriage").Rows
                ' The key columns come from the method arguments, not the row. Every inserted
                ' record therefore gets the caller's JimushoID and NaibuID even when the row holds
                ' different keys, so two rows produce two records under the same pair.
                prms.Item("@JimushoID").Value = JimushoID
                prms.Item("@NaibuID").Value = NaibuID
                ' All remaining values are copied from the row by column name. A row missing any
                ' of these columns makes DataRow.Item throw, ending the loop at that row.
                prms.Item("@KazeiUriageKingaku1").Value = dr.Item("KazeiUriageKingaku1")
                prms.Item("@KazeiUriageKingaku1Kbn").Value = dr.Item("KazeiUriageKingaku1Kbn")
                prms.Item("@KazeiUriageKingaku2").Value = dr.Item("KazeiUriageKingaku2")
                prms.Item("@KazeiUriageKingaku2Kbn").Value = dr.Item("KazeiUriageKingaku2Kbn")
                prms.Item("@KazeiUriageKingaku3").Value = dr.Item("KazeiUriageKingaku3")
                prms.Item("@KazeiUriageKingaku4").Value = dr.Item("KazeiUriageKingaku4")
                prms.Item("@KazeiUriageKingaku4Kbn").Value = dr.Item("KazeiUriageKingaku4Kbn")
                prms.Item("@KazeiUriageKingaku5").Value = dr.Item("KazeiUriageKingaku5")
                prms.Item("@KazeiUriageKingaku5Kbn").Value = dr.Item("KazeiUriageKingaku5Kbn")
                prms.Item("@KazeiUriageKingaku6").Value = dr.Item("KazeiUriageKingaku6")
                prms.Item("@KazeiUriageKingaku7").Value = dr.Item("KazeiUriageKingaku7")
                prms.Item("@KazeiUriageKingaku7Kbn").Value = dr.Item("KazeiUriageKingaku7Kbn")
                prms.Item("@KazeiUriageKingaku8").Value = dr.Item("KazeiUriageKingaku8")
                prms.Item("@KazeiUriageKingaku8Kbn").Value = dr.Item("KazeiUriageKingaku8Kbn")
                prms.Item("@KazeiUriageKingaku9").Value = dr.Item("KazeiUriageKingaku9")
                prms.Item("@KazeiUriageShotokuName").Value = dr.Item("KazeiUriageShotokuName")
                prms.Item("@KazeiUriageKingaku10").Value = dr.Item("KazeiUriageKingaku10")
                prms.Item("@KazeiUriageKingaku11").Value = dr.Item("KazeiUriageKingaku11")
                prms.Item("@KazeiUriageKingaku12").Value = dr.Item("KazeiUriageKingaku12")
                prms.Item("@KazeiUriageKingaku13").Value = dr.Item("KazeiUriageKingaku13")
                prms.Item("@KazeiUriageKingaku14").Value = dr.Item("KazeiUriageKingaku14")
                prms.Item("@KazeiUriageKingaku15").Value = dr.Item("KazeiUriageKingaku15")
                prms.Item("@KazeiUriageKingaku16").Value = dr.Item("KazeiUriageKingaku16")
                prms.Item("@KazeiUriageKariuke").Value = dr.Item("KazeiUriageKariuke")
                prms.Item("@KazeiUriage16Zeikomi").Value = dr.Item("KazeiUriage16Zeikomi")
                prms.Item("@KazeiUriageKingaku17").Value = dr.Item("KazeiUriageKingaku17")
                ' LastUpdateUserID is the one audit field taken from the row; the update time is
                ' set by the server in the SQL.
                prms.Item("@LastUpdateUserID").Value = dr.Item("LastUpdateUserID")

                If con Is Nothing Then
                    InsertCount += ExecInsert(strSql, prms, DataVersion)
                Else
                    InsertCount += ExecInsert(con, trans, strSql, prms, DataVersion)
                End If
            Next

            ' For an empty table this is 0, and no statement runs.
            Return InsertCount

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Serves as the builder delegate for SelectInfo. It returns a new DataSet holding one empty
    ''' table with no columns, named T_ShzKazeiUriage without the %NENDO% token, which is the name
    ''' the DataSet-based DeleteInfo and InsertInfo look up.
    ''' </summary>
    Private Function GetShzKazeiUriage() As DataSet
        Try
            Dim ds As New DataSet

            ds.Tables.Add("T_ShzKazeiUriage")

            Return ds
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
