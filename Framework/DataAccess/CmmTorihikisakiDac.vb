Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.SqlClient

''' <summary>
''' 取引先マスタ（M_CmmTorihikisaki）の検索と登録
''' </summary>
Public Class CmmTorihikisakiDac

    ''' <summary>
    ''' 取引先を検索します（"Torihikisaki" 表）。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="name">取引先名（空でないとき、この文字を含むもの）</param>
    ''' <param name="invoiceNumber">インボイス登録番号（空でないとき一致するもの）</param>
    ''' <param name="fromDate">基準期間（自）。MinValue のときは期間で絞らない</param>
    ''' <param name="toDate">基準期間（至）</param>
    Public Function GetTorihikisakiList(ByVal jimushoID As String, ByVal name As String, ByVal invoiceNumber As String, _
                                        ByVal fromDate As Date, ByVal toDate As Date) As DataSet
        ' Declared outside Try so that Finally can dispose it even when Create or the query
        ' throws.
        Dim con As SqlConnection = Nothing
        Try
            ' Not opened here. SqlDataAdapter.Fill opens a closed connection itself and closes it
            ' again after filling.
            con = Connection.Create("Pap05DB")
            Using cmd As SqlCommand = con.CreateCommand()
                ' The SQL is built step by step. Each optional filter adds its clause and its
                ' parameter together, so the text and the parameters stay in step.
                Dim sql As New System.Text.StringBuilder
                sql.Append("SELECT TorihikisakiID, TorihikisakiName, TorihikisakiAddress, InvoiceNumber, TekiyoFromDate, TekiyoToDate")
                sql.Append(" FROM M_CmmTorihikisaki WHERE JimushoID = @JimushoID")
                ' Always applied, so results are limited to one office.
                cmd.Parameters.Add("@JimushoID", SqlDbType.NVarChar, 10).Value = jimushoID
                If Not String.IsNullOrEmpty(name) Then
                    sql.Append(" AND TorihikisakiName LIKE @TorihikisakiName")
                    ' Wraps the name in % for a contains search. A size of 257 leaves room for a
                    ' 255-character name plus the two % characters. Any % or _ in the name keep
                    ' their LIKE meaning.
                    cmd.Parameters.Add("@TorihikisakiName", SqlDbType.NVarChar, 257).Value = "%" & name & "%"
                End If
                If Not String.IsNullOrEmpty(invoiceNumber) Then
                    sql.Append(" AND InvoiceNumber = @InvoiceNumber")
                    ' Exact match only. The size of 14 is the same as the size used in
                    ' RegistTorihikisaki.
                    cmd.Parameters.Add("@InvoiceNumber", SqlDbType.NVarChar, 14).Value = invoiceNumber
                End If
                ' Date.MinValue means "no period", and toDate is then ignored entirely.
                If fromDate <> Date.MinValue Then
                    ' Overlap test: a row matches when its validity period touches the requested
                    ' one, and NULL at either end means open. For example, a row whose
                    ' TekiyoFromDate is before @ToDate and whose TekiyoToDate is NULL always
                    ' matches.
                    sql.Append(" AND (TekiyoFromDate IS NULL OR TekiyoFromDate <= @ToDate)")
                    sql.Append(" AND (TekiyoToDate IS NULL OR TekiyoToDate >= @FromDate)")
                    cmd.Parameters.Add("@FromDate", SqlDbType.DateTime).Value = fromDate
                    cmd.Parameters.Add("@ToDate", SqlDbType.DateTime).Value = toDate
                End If
                ' Ordered by ID so repeated searches list the rows in the same order.
                sql.Append(" ORDER BY TorihikisakiID")
                cmd.CommandText = sql.ToString()

                Dim ds As New DataSet
                Using da As New SqlDataAdapter(cmd)
                    ' The result table is named "Torihikisaki"; callers read it by that name.
                    da.Fill(ds, "Torihikisaki")
                End Using
                Return ds
            End Using
        Catch ex As SqlException
            ' Only SqlException is wrapped. Any other exception propagates unchanged, and the
            ' connection is still disposed.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' 取引先を登録します。
    ''' </summary>
    ''' <returns>登録した取引先のID</returns>
    Public Function RegistTorihikisaki(ByVal jimushoID As String, ByVal userID As String, ByVal name As String, _
                                       ByVal address As String, ByVal invoiceNumber As String) As Integer
        Dim con As SqlConnection = Nothing
        Dim trans As SqlTransaction = Nothing
        Try
            con = Connection.Create("Pap05DB")
            ' Opened explicitly because BeginTransaction needs an open connection, unlike Fill in
            ' the search method.
            con.Open()
            trans = con.BeginTransaction()

            ' The starting value is used when the office has no rows yet, so its first ID is 1.
            Dim newID As Integer = 1
            Using cmd As SqlCommand = con.CreateCommand()
                ' A command on a connection with an active transaction must be enlisted in it, or
                ' SqlClient throws.
                cmd.Transaction = trans
                cmd.CommandText = "SELECT MAX(TorihikisakiID) FROM M_CmmTorihikisaki WHERE JimushoID = @JimushoID"
                cmd.Parameters.Add("@JimushoID", SqlDbType.NVarChar, 10).Value = jimushoID
                ' MAX over no rows returns NULL, which arrives as DBNull and leaves newID at 1.
                ' For example, existing IDs 1, 2 and 5 give 6, so gaps are not reused.
                Dim max As Object = cmd.ExecuteScalar()
                If max IsNot Nothing AndAlso Not IsDBNull(max) Then newID = Convert.ToInt32(max) + 1
            End Using

            Using cmd As SqlCommand = con.CreateCommand()
                cmd.Transaction = trans
                ' LastUpdateTime comes from the server clock through getdate(). The validity
                ' columns TekiyoFromDate and TekiyoToDate are not set by this insert.
                cmd.CommandText = "INSERT INTO M_CmmTorihikisaki (JimushoID, TorihikisakiID, TorihikisakiName, TorihikisakiAddress, InvoiceNumber," & _
                                  " LastUpdateUserID, LastUpdateTime) VALUES (@JimushoID, @TorihikisakiID, @TorihikisakiName," & _
                                  " @TorihikisakiAddress, @InvoiceNumber, @LastUpdateUserID, getdate())"
                cmd.Parameters.Add("@JimushoID", SqlDbType.NVarChar, 10).Value = jimushoID
                cmd.Parameters.Add("@TorihikisakiID", SqlDbType.Int).Value = newID
                ' Nothing arguments are stored as empty strings, not NULL, here and for the next
                ' three parameters.
                cmd.Parameters.Add("@TorihikisakiName", SqlDbType.NVarChar, 255).Value = If(name, String.Empty)
                cmd.Parameters.Add("@TorihikisakiAddress", SqlDbType.NVarChar, 255).Value = If(address, String.Empty)
                cmd.Parameters.Add("@InvoiceNumber", SqlDbType.NVarChar, 14).Value = If(invoiceNumber, String.Empty)
                cmd.Parameters.Add("@LastUpdateUserID", SqlDbType.NVarChar, 20).Value = If(userID, String.Empty)
                cmd.ExecuteNonQuery()
            End Using
            ' The MAX read and the insert are committed together, and the new ID is returned only
            ' after the commit succeeds.
            trans.Commit()
            Return newID
        Catch ex As SqlException
            ' Rolls back only if the transaction still has a connection. A transaction the server
            ' has already ended has Connection set to Nothing, and Rollback would throw.
            If trans IsNot Nothing AndAlso trans.Connection IsNot Nothing Then trans.Rollback()
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' The transaction is disposed before the connection it belongs to.
            If trans IsNot Nothing Then trans.Dispose()
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Function

End Class
