' Reads, deletes and inserts rows of one table keyed by the pair JimushoID and NaibuID, on behalf
' of callers that use the ShzDacInterface contract. Every public method builds its SQL text with a
' StringBuilder, binds values through a ParameterCollection, and hands both to the DacBase Exec
' helpers. When no connection is given it calls the helper overload without one, otherwise the
' overload taking the caller's connection and transaction. SelectInfo passes GetShzFhyo2Ippan as
' the factory for its result DataSet, and the DataSet-based DeleteInfo and InsertInfo read a table
' of the same name, "T_ShzFhyo2Ippan". So a DataSet returned by SelectInfo can be fed back into
' them.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Text
Imports System.Data.SqlClient

''' <summary>
''' ?Ŕ?A?\?i 2 ?L?q?f?[?^???N???X
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.3.0")> _
Public Class ShzFhyo2IppanDac
    Inherits DacBase

    Implements ShzDacInterface

    ''' <summary>
    ''' Physical table name used in every statement. The %NENDO% token is never replaced inside this
    ''' class: the SQL text passed to each Exec helper still contains it literally.
    ''' </summary>
    Private Const TableName As String = "T_ShzFhyo2Ippan%NENDO%"

    ''' <summary>
    '''  The type data set identifier.
    '''  ?Ŕ?A?\?i 2 ?L?q?f?[?^
    ''' </summary>
    ''' <value>ShzFhyo2IppanData</value>
    Public ReadOnly Property TypeDataSetId As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' Fixed identifier returned through the interface. It does not depend on any call or
            ' state of the instance.
            Return "ShzFhyo2IppanData"
        End Get
    End Property

    ''' <summary>
    ''' ?Ŕ?A?\?i 2 ?L?q?f?[?^???擾????B?\?????쐬???郁?\?b?h
    ''' </summary>
    ''' <returns>DataSet</returns>
    Private Function GetShzFhyo2Ippan() As DataSet
        ' Factory handed to ExecSelect by address in SelectInfo. It returns a new DataSet holding
        ' one empty table named "T_ShzFhyo2Ippan", without the %NENDO% token. DeleteInfo(ds) and
        ' InsertInfo look up exactly this name, so renaming the table here would break both when
        ' they are given a DataSet that came from SelectInfo.
        Try
            Dim ds As DataSet
            ds = New DataSet
            ds.Tables.Add("T_ShzFhyo2Ippan")
            Return ds
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    '''  ?????Ŕ?????Ŕ?A?\?i 2 ?L?q?f?[?^
    ''' </summary>
    ''' <param name="jimushoID">?????R?[?h</param>
    ''' <param name="naibuID">?????ID</param>
    ''' <param name="con">SqlClient.SqlConnection</param>
    ''' <param name="trans">SqlClient.SqlTransaction</param>
    ''' <param name="dataVersion">DB._DataVersion?l?i?????e?[?u???A?C?x???g?p</param>
    ''' <returns>DataSet</returns>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As DataSet _
                                                                              Implements ShzDacInterface.SelectInfo
        ' Returns the rows matching one JimushoID/NaibuID pair, with every stored amount and flag
        ' column plus RowVersion and the last-update audit columns. The result is the DataSet
        ' produced by GetShzFhyo2Ippan and filled by ExecSelect. dataVersion is forwarded to the
        ' helper unchanged.
        Try

            Dim sql As StringBuilder
            Dim params As ParameterCollection
            sql = New StringBuilder
            params = New ParameterCollection

            With sql
                ' Each fragment ends in a space or comma-space, so the concatenated text keeps
                ' keywords and column names apart. For example, "LastUpdateTime " followed by "
                ' FROM ..." yields "LastUpdateTime  FROM ...". Removing a trailing space would
                ' glue two tokens together.
                .Append("SELECT ")
                .Append("   JimushoID, ")
                .Append("   NaibuID, ")
                .Append("   Fhyo2Kingaku1, ")
                .Append("   Fhyo2Kingaku1Kbn, ")
                .Append("   Fhyo2Kingaku2, ")
                .Append("   Fhyo2Kingaku3, ")
                .Append("   Fhyo2Kingaku4, ")
                .Append("   Fhyo2Kingaku5, ")
                .Append("   Fhyo2Kingaku6, ")
                .Append("   Fhyo2Kingaku7, ")
                .Append("   KazeiUriageRate, ")
                .Append("   KazeiUriageRateKbn, ")
                .Append("   Fhyo2Kingaku8, ")
                .Append("   Fhyo2Kingaku8Kbn, ")
                .Append("   Fhyo2Kingaku9, ")
                .Append("   Fhyo2Kingaku9Kbn, ")
                .Append("   Fhyo2Kingaku10, ")
                .Append("   Fhyo2Kingaku11, ")
                .Append("   Fhyo2Kingaku12, ")
                .Append("   Fhyo2Kingaku13, ")
                .Append("   Fhyo2Kingaku14, ")
                .Append("   Fhyo2Kingaku15, ")
                .Append("   Fhyo2Kingaku16, ")
                .Append("   Fhyo2Kingaku17, ")
                .Append("   Fhyo2Kingaku18, ")
                .Append("   Fhyo2Kingaku19, ")
                .Append("   Fhyo2Kingaku20, ")
                .Append("   Fhyo2Kingaku20Kbn, ")
                .Append("   Fhyo2Kingaku21, ")
                .Append("   Fhyo2Kingaku21Kbn, ")
                .Append("   Fhyo2Kingaku22, ")
                ' RowVersion is read here but never written by InsertInfo, so its value comes only
                ' from the database side.
                .Append("   RowVersion, ")
                .Append("	LastUpdateUserID, ")
                .Append("	LastUpdateTime ")
                .AppendFormat(" FROM {0} ", TableName)
                ' Both key values travel as parameters, not as text spliced into the SQL. The only
                ' value formatted into the string is the constant TableName.
                .Append(" WHERE JimushoID = @JimushoID ")
                .Append(" AND   NaibuID   = @NaibuID ")

            End With

            With params
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            ' A null connection selects the helper overload that takes no connection. Otherwise
            ' the caller's connection and transaction are both passed, and the transaction may
            ' still be Nothing at that point.
            If con Is Nothing Then
                Return ExecSelect(sql.ToString(), _
                                  params, _
                                  AddressOf GetShzFhyo2Ippan, _
                                  dataVersion)
            Else
                Return ExecSelect(con, trans, _
                                  sql.ToString(), _
                                  params, _
                                  AddressOf GetShzFhyo2Ippan, _
                                  dataVersion)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' ?Ŕ?A?\?i 2 ?L?q?f?[?^???폜
    ''' </summary>
    ''' <param name="jimushoID">?????R?[?h</param>
    ''' <param name="naibuID">?????ID</param>
    ''' <param name="con">SqlClient.SqlConnection</param>
    ''' <param name="trans">SqlClient.SqlTransaction</param>
    ''' <param name="dataVersion">DB._DataVersion?l?i?????e?[?u???A?C?x???g?p</param>
    ''' <returns>??????</returns>
    Public Function DeleteInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer _
                                                                              Implements ShzDacInterface.DeleteInfo
        ' Deletes every row with the given JimushoID/NaibuID pair in a single statement. It
        ' returns whatever count ExecDelete reports for that one call.
        Try

            Dim sql As StringBuilder
            Dim params As ParameterCollection
            sql = New StringBuilder
            params = New ParameterCollection

            With sql
                .AppendFormat("DELETE FROM {0} ", TableName)
                .Append("WHERE JimushoID = @JimushoID ")
                .Append("AND   NaibuID   = @NaibuID ")
            End With

            With params
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
            End With

            ' Same connection rule as SelectInfo: with no connection the helper runs on its own,
            ' otherwise the statement runs on the caller's connection and transaction.
            If con Is Nothing Then
                Return ExecDelete(sql.ToString(), params, dataVersion)
            Else
                Return ExecDelete(con, trans, sql.ToString(), params, dataVersion)
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' ?Ŕ?A?\?i 2 ?L?q?f?[?^???폜
    ''' </summary>
    ''' <param name="ds">?f?[?^?Z?b?g</param>
    ''' <param name="con">SqlClient.SqlConnection</param>
    ''' <param name="trans">SqlClient.SqlTransaction</param>
    ''' <param name="dataVersion">DB._DataVersion?l?i?????e?[?u???A?C?x???g?p</param>
    ''' <returns>??????</returns>
    Public Function DeleteInfo(ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer _
                                                                             Implements ShzDacInterface.DeleteInfo
        ' Deletes by key once for each row of the "T_ShzFhyo2Ippan" table in ds, and returns the
        ' sum of the counts reported by ExecDelete. If that table is missing, the
        ' DataTableCollection indexer yields Nothing and the For Each fails before any delete
        ' runs. An empty table skips the loop and returns 0.
        Try
            Dim sql As New StringBuilder
            Dim params As New ParameterCollection
            Dim dr As DataRow
            Dim result As Integer = 0

            '------------------------------------------------------------
            '   SQL????
            '------------------------------------------------------------
            With sql
                .AppendFormat("DELETE FROM {0} ", TableName)
                .Append("WHERE JimushoID = @JimushoID ")
                .Append("AND   NaibuID   = @NaibuID ")
            End With

            '------------------------------------------------------------
            '   ?p?????[?^???????`
            '------------------------------------------------------------
            With params
                ' Parameters are declared once by name only. The loop below overwrites their
                ' values for each row, so one collection serves every statement.
                .Add("@JimushoID")
                .Add("@NaibuID")
            End With

            '------------------------------------------------------------
            '   ??????
            '------------------------------------------------------------
            For Each dr In ds.Tables("T_ShzFhyo2Ippan").Rows

                '
                '   ?p?????[?^???Z?b?g
                '
                With params
                    ' Key values come from each row's own JimushoID and NaibuID columns. This
                    ' differs from InsertInfo, which ignores these columns. Two rows with the same
                    ' pair both issue a delete: the second finds nothing left, and its reported
                    ' count is added to the total as well.
                    .Items("@JimushoID").Value = dr.Item("JimushoID")
                    .Items("@NaibuID").Value = dr.Item("NaibuID")
                End With

                '
                '   SQL???s
                '
                If con Is Nothing Then
                    ' Example: with three rows, if each call reports 1, result goes 0 to 1 to 2 to
                    ' 3 and 3 is returned. An exception on a row stops the loop, and deletes for
                    ' earlier rows have already been executed. Passing one transaction is what
                    ' ties them together.
                    result = result + ExecDelete(sql.ToString(), params, dataVersion)
                Else
                    result = result + ExecDelete(con, trans, sql.ToString(), params, dataVersion)
                End If
            Next

            Return result
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' ?Ŕ?A?\?i 2 ?L?q?f?[?^???????
    ''' </summary>
    ''' <param name="jimushoID">?????R?[?h</param>
    ''' <param name="naibuID">?????ID</param>
    ''' <param name="ds">?f?[?^?Z?b?g</param>
    ''' <param name="con">SqlClient.SqlConnection</param>
    ''' <param name="trans">SqlClient.SqlTransaction</param>
    ''' <param name="dataVersion">DB._DataVersion?l?i?????e?[?u???A?C?x???g?p</param>
    ''' <returns>??????</returns>
    Public Function InsertInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer _
                                                                             Implements ShzDacInterface.InsertInfo
        ' Inserts one record per row of the "T_ShzFhyo2Ippan" table in ds and returns the sum of
        ' the counts reported by ExecInsert. The key pair comes from the jimushoID and naibuID
        ' arguments, not from the rows. So with N rows, N inserts are issued, all under the same
        ' key.
        Try
            Dim sql As New StringBuilder
            Dim params As New ParameterCollection
            Dim dr As DataRow
            Dim result As Integer = 0

            '------------------------------------------------------------
            '   SQL????
            '------------------------------------------------------------
            With sql
                ' The column list and the VALUES list must stay in the same order and length,
                ' because SQL pairs them by position. Adding a column means adding it at the same
                ' place in both lists, declaring its parameter, and assigning its value in the
                ' loop.
                .AppendFormat("INSERT INTO {0} ", TableName)
                .Append("( ")
                .Append("	JimushoID, ")
                .Append("	NaibuID, ")
                .Append("	Fhyo2Kingaku1, ")
                .Append("	Fhyo2Kingaku1Kbn, ")
                .Append("	Fhyo2Kingaku2, ")
                .Append("	Fhyo2Kingaku3, ")
                .Append("	Fhyo2Kingaku4, ")
                .Append("	Fhyo2Kingaku5, ")
                .Append("	Fhyo2Kingaku6, ")
                .Append("	Fhyo2Kingaku7, ")
                .Append("	KazeiUriageRate, ")
                .Append("	KazeiUriageRateKbn, ")
                .Append("	Fhyo2Kingaku8, ")
                .Append("	Fhyo2Kingaku8Kbn, ")
                .Append("	Fhyo2Kingaku9, ")
                .Append("	Fhyo2Kingaku9Kbn, ")
                .Append("	Fhyo2Kingaku10, ")
                .Append("	Fhyo2Kingaku11, ")
                .Append("	Fhyo2Kingaku12, ")
                .Append("	Fhyo2Kingaku13, ")
                .Append("	Fhyo2Kingaku14, ")
                .Append("	Fhyo2Kingaku15, ")
                .Append("	Fhyo2Kingaku16, ")
                .Append("	Fhyo2Kingaku17, ")
                .Append("	Fhyo2Kingaku18, ")
                .Append("	Fhyo2Kingaku19, ")
                .Append("	Fhyo2Kingaku20, ")
                .Append("   Fhyo2Kingaku20Kbn, ")
                .Append("	Fhyo2Kingaku21, ")
                .Append("   Fhyo2Kingaku21Kbn, ")
                .Append("	Fhyo2Kingaku22, ")
                .Append("	LastUpdateUserID, ")
                .Append("	LastUpdateTime ")
                .Append(")VALUES( ")
                .Append("	@JimushoID, ")
                .Append("	@NaibuID, ")
                .Append("	@Fhyo2Kingaku1, ")
                .Append("	@Fhyo2Kingaku1Kbn, ")
                .Append("	@Fhyo2Kingaku2, ")
                .Append("	@Fhyo2Kingaku3, ")
                .Append("	@Fhyo2Kingaku4, ")
                .Append("	@Fhyo2Kingaku5, ")
                .Append("	@Fhyo2Kingaku6, ")
                .Append("	@Fhyo2Kingaku7, ")
                .Append("	@KazeiUriageRate, ")
                .Append("	@KazeiUriageRateKbn, ")
                .Append("	@Fhyo2Kingaku8, ")
                .Append("	@Fhyo2Kingaku8Kbn, ")
                .Append("	@Fhyo2Kingaku9, ")
                .Append("	@Fhyo2Kingaku9Kbn, ")
                .Append("	@Fhyo2Kingaku10, ")
                .Append("	@Fhyo2Kingaku11, ")
                .Append("	@Fhyo2Kingaku12, ")
                .Append("	@Fhyo2Kingaku13, ")
                .Append("	@Fhyo2Kingaku14, ")
                .Append("	@Fhyo2Kingaku15, ")
                .Append("	@Fhyo2Kingaku16, ")
                .Append("	@Fhyo2Kingaku17, ")
                .Append("	@Fhyo2Kingaku18, ")
                .Append("	@Fhyo2Kingaku19, ")
                .Append("	@Fhyo2Kingaku20, ")
                .Append("   @Fhyo2Kingaku20Kbn, ")
                .Append("	@Fhyo2Kingaku21, ")
                .Append("   @Fhyo2Kingaku21Kbn, ")
                .Append("	@Fhyo2Kingaku22, ")
                .Append("	@LastUpdateUserID, ")
                ' LastUpdateTime is not a parameter. It is taken from the database server clock at
                ' insert time through getdate(), so no client time is ever sent. RowVersion is
                ' absent from both lists.
                .Append("	getdate() ")
                .Append(") ")
            End With

            '------------------------------------------------------------
            '   ?p?????[?^???`
            '------------------------------------------------------------
            With params
                ' There are 32 parameters, one for each VALUES entry except getdate(). Each name
                ' must match a placeholder in the SQL above, since values are bound by name.
                .Add("@JimushoID")
                .Add("@NaibuID")
                .Add("@Fhyo2Kingaku1")
                .Add("@Fhyo2Kingaku1Kbn")
                .Add("@Fhyo2Kingaku2")
                .Add("@Fhyo2Kingaku3")
                .Add("@Fhyo2Kingaku4")
                .Add("@Fhyo2Kingaku5")
                .Add("@Fhyo2Kingaku6")
                .Add("@Fhyo2Kingaku7")
                .Add("@KazeiUriageRate")
                .Add("@KazeiUriageRateKbn")
                .Add("@Fhyo2Kingaku8")
                .Add("@Fhyo2Kingaku8Kbn")
                .Add("@Fhyo2Kingaku9")
                .Add("@Fhyo2Kingaku9Kbn")
                .Add("@Fhyo2Kingaku10")
                .Add("@Fhyo2Kingaku11")
                .Add("@Fhyo2Kingaku12")
                .Add("@Fhyo2Kingaku13")
                .Add("@Fhyo2Kingaku14")
                .Add("@Fhyo2Kingaku15")
                .Add("@Fhyo2Kingaku16")
                .Add("@Fhyo2Kingaku17")
                .Add("@Fhyo2Kingaku18")
                .Add("@Fhyo2Kingaku19")
                .Add("@Fhyo2Kingaku20")
                .Add("@Fhyo2Kingaku20Kbn")
                .Add("@Fhyo2Kingaku21")
                .Add("@Fhyo2Kingaku21Kbn")
                .Add("@Fhyo2Kingaku22")
                .Add("@LastUpdateUserID")
            End With

            '------------------------------------------------------------
            '   ??????
            '------------------------------------------------------------
            For Each dr In ds.Tables("T_ShzFhyo2Ippan").Rows

                '
                '   ?p?????[?^???Z?b?g
                '
                With params
                    ' Each row's own JimushoID and NaibuID are overwritten by the arguments. For
                    ' example, a DataSet read for one key can be inserted under another key this
                    ' way.
                    .Items("@JimushoID").Value = jimushoID
                    .Items("@NaibuID").Value = naibuID

                    ' Every value is copied as-is from the row's column of the same name,
                    ' including DBNull. A row lacking any of these columns makes dr.Item throw
                    ' before the insert for that row is sent.
                    .Items("@Fhyo2Kingaku1").Value = dr.Item("Fhyo2Kingaku1")
                    .Items("@Fhyo2Kingaku1Kbn").Value = dr.Item("Fhyo2Kingaku1Kbn")
                    .Items("@Fhyo2Kingaku2").Value = dr.Item("Fhyo2Kingaku2")
                    .Items("@Fhyo2Kingaku3").Value = dr.Item("Fhyo2Kingaku3")
                    .Items("@Fhyo2Kingaku4").Value = dr.Item("Fhyo2Kingaku4")
                    .Items("@Fhyo2Kingaku5").Value = dr.Item("Fhyo2Kingaku5")
                    .Items("@Fhyo2Kingaku6").Value = dr.Item("Fhyo2Kingaku6")
                    .Items("@Fhyo2Kingaku7").Value = dr.Item("Fhyo2Kingaku7")
                    .Items("@KazeiUriageRate").Value = dr.Item("KazeiUriageRate")
                    .Items("@KazeiUriageRateKbn").Value = dr.Item("KazeiUriageRateKbn")
                    .Items("@Fhyo2Kingaku8").Value = dr.Item("Fhyo2Kingaku8")
                    .Items("@Fhyo2Kingaku8Kbn").Value = dr.Item("Fhyo2Kingaku8Kbn")
                    .Items("@Fhyo2Kingaku9").Value = dr.Item("Fhyo2Kingaku9")
                    .Items("@Fhyo2Kingaku9Kbn").Value = dr.Item("Fhyo2Kingaku9Kbn")
                    .Items("@Fhyo2Kingaku10").Value = dr.Item("Fhyo2Kingaku10")
                    .Items("@Fhyo2Kingaku11").Value = dr.Item("Fhyo2Kingaku11")
                    .Items("@Fhyo2Kingaku12").Value = dr.Item("Fhyo2Kingaku12")
                    .Items("@Fhyo2Kingaku13").Value = dr.Item("Fhyo2Kingaku13")
                    .Items("@Fhyo2Kingaku14").Value = dr.Item("Fhyo2Kingaku14")
                    .Items("@Fhyo2Kingaku15").Value = dr.Item("Fhyo2Kingaku15")
                    .Items("@Fhyo2Kingaku16").Value = dr.Item("Fhyo2Kingaku16")
                    .Items("@Fhyo2Kingaku17").Value = dr.Item("Fhyo2Kingaku17")
                    .Items("@Fhyo2Kingaku18").Value = dr.Item("Fhyo2Kingaku18")
                    .Items("@Fhyo2Kingaku19").Value = dr.Item("Fhyo2Kingaku19")
                    .Items("@Fhyo2Kingaku20").Value = dr.Item("Fhyo2Kingaku20")
                    .Items("@Fhyo2Kingaku20Kbn").Value = dr.Item("Fhyo2Kingaku20Kbn")
                    .Items("@Fhyo2Kingaku21").Value = dr.Item("Fhyo2Kingaku21")
                    .Items("@Fhyo2Kingaku21Kbn").Value = dr.Item("Fhyo2Kingaku21Kbn")
                    .Items("@Fhyo2Kingaku22").Value = dr.Item("Fhyo2Kingaku22")
                    ' The user ID is taken from each row, while the update time is always set by
                    ' the server in the SQL text.
                    .Items("@LastUpdateUserID").Value = dr.Item("LastUpdateUserID")

                End With

                '
                '   SQL???s
                '
                If con Is Nothing Then
                    ' The SQL string is rebuilt from the same builder on every pass, and the
                    ' totals add up the same way as in DeleteInfo. If one insert fails, the
                    ' exception ends the loop. Rows already inserted stay executed unless the
                    ' caller's transaction is rolled back.
                    result = result + ExecInsert(sql.ToString(), params, dataVersion)
                Else
                    result = result + ExecInsert(con, trans, sql.ToString(), params, dataVersion)
                End If
            Next

            ' Returns 0 when the table has no rows, because no insert was attempted.
            Return result
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
