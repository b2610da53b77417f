' Reads, deletes and inserts rows of the T_ShzKazeiShiire%NENDO% table keyed by JimushoID and
' NaibuID, implementing ShzDacInterface on top of the DacBase execution helpers. Every method
' builds parameterized SQL text. It then calls the connectionless helper when con is Nothing, or
' the con/trans overload otherwise, and forwards DataVersion unchanged. SelectInfo hands
' GetShzKazeiShiire to ExecSelect, and that function names its single table T_ShzKazeiShiire. The
' DataSet-based DeleteInfo and InsertInfo read their rows from a table of that same name, and the
' counts from each executed statement are summed and returned.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class ShzKazeiShiireDac
    Inherits DacBase
    Implements ShzDacInterface

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' インターフェース実装（プロパティ）
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' The identifier returned is a fixed string and differs from the table name
            ' T_ShzKazeiShiire used inside the DataSets.
            Return "ShzKazeiShiireData"
        End Get
    End Property

#Region "SELECT"

    ''' <summary>
    ''' 課税仕入１登録－データ取得
    ''' </summary>
    ''' <returns>DataSet</returns>
    ''' <remarks>課税仕入１登録のデータを取得する</remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo

        ' ds is assigned only inside the Try, and any failure rethrows before the Return, so the
        ' Return is reached only after one of the ExecSelect calls has assigned it.
        Dim ds As DataSet
        Try

            Dim params As New ParameterCollection
            Dim sql As New System.Text.StringBuilder

            ' The column list ends with RowVersion and the audit columns; RowVersion is read here
            ' but InsertInfo never writes it.
            sql.Append("SELECT ")
            sql.Append("	JimushoID, ")
            sql.Append("	NaibuID, ")

            ' Amount columns 3, 6, 9 and 10 to 17 have no matching Kbn column, and
            ' KazeiShiireShotokuName sits between 9 and 10. InsertInfo lists the same columns in
            ' the same order, so a column added here must be added there too.
            sql.Append(" KazeiShiireKingaku1, ")
            sql.Append("	KazeiShiireKingaku1Kbn, ")
            sql.Append("	KazeiShiireKingaku2, ")
            sql.Append("	KazeiShiireKingaku2Kbn, ")
            sql.Append("	KazeiShiireKingaku3, ")
            sql.Append("	KazeiShiireKingaku4, ")
            sql.Append("	KazeiShiireKingaku4Kbn, ")
            sql.Append("	KazeiShiireKingaku5, ")
            sql.Append("	KazeiShiireKingaku5Kbn, ")
            sql.Append("	KazeiShiireKingaku6, ")
            sql.Append("	KazeiShiireKingaku7, ")
            sql.Append("	KazeiShiireKingaku7Kbn, ")
            sql.Append("	KazeiShiireKingaku8, ")
            sql.Append("	KazeiShiireKingaku8Kbn, ")
            sql.Append("	KazeiShiireKingaku9, ")
            sql.Append("	KazeiShiireShotokuName, ")
            sql.Append("	KazeiShiireKingaku10, ")
            sql.Append("	KazeiShiireKingaku11, ")
            sql.Append("	KazeiShiireKingaku12, ")
            sql.Append("	KazeiShiireKingaku13, ")
            sql.Append("	KazeiShiireKingaku14, ")
            sql.Append("	KazeiShiireKingaku15, ")
            sql.Append("	KazeiShiireKingaku16, ")
            sql.Append("	KazeiShiireKaribarai, ")
            sql.Append("	KazeiShiire16Zeikomi, ")
            sql.Append("	KazeiShiireKingaku17, ")

            sql.Append("	RowVersion, ")
            sql.Append("	LastUpdateUserID, ")
            sql.Append("	LastUpdateTime ")
            ' The %NENDO% token stays in the SQL text this class builds; the text and DataVersion
            ' are handed together to the base helper.
            sql.Append(" FROM T_ShzKazeiShiire%NENDO% ")
            ' Both key columns are matched, so only rows carrying this exact JimushoID and NaibuID
            ' pair are selected.
            sql.Append(" WHERE JimushoID = @JimushoID ")
            sql.Append(" AND   NaibuID   = @NaibuID ")

            Dim sql1 As String = sql.ToString

            params.Add("@JimushoID", JimushoID)
            params.Add("@NaibuID", NaibuID)

            ' Without a connection the helper overload that takes none is used. Otherwise the
            ' caller's con and trans are passed on, so the read runs on a connection the caller
            ' owns.
            If con Is Nothing Then
                ' GetShzKazeiShiire is handed to ExecSelect by AddressOf rather than called here;
                ' it is the function that builds a DataSet with the T_ShzKazeiShiire table name.
                ds = ExecSelect(sql1, params, AddressOf GetShzKazeiShiire, DataVersion)
            Else
                ds = ExecSelect(con, trans, sql1, params, AddressOf GetShzKazeiShiire, DataVersion)
            End If

        Catch ex As Exception
            Throw ex
        End Try

        Return ds

    End Function

#End Region

#Region "DELETE"

    ''' <summary>
    ''' 課税仕入１登録－データ削除
    ''' </summary>
    ''' <returns>cntDelRec:削除件数</returns>
    ''' <remarks>課税仕入１登録のデータを削除する</remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        ' The count comes straight from ExecDelete for the single statement below, which matches
        ' on the argument key pair.
        Dim cntDelRec As Integer
        Try

            Dim params As New ParameterCollection
            Dim sql As String = ""
            ' Unlike the DataSet overload below, the key values come from the arguments and the
            ' statement runs once.
            sql += "DELETE FROM T_ShzKazeiShiire%NENDO% "
            sql += "WHERE JimushoID = @JimushoID "
            sql += "AND   NaibuID   = @NaibuID "
            params.Add("@JimushoID", JimushoID)
            params.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                cntDelRec = ExecDelete(sql, params, DataVersion)
            Else
                cntDelRec = ExecDelete(con, trans, sql, params, DataVersion)
            End If

        Catch ex As Exception
            Throw ex
        End Try

        Return cntDelRec

    End Function

    ''' <summary>
    ''' 課税仕入１登録－データ削除（明細単位）
    ''' </summary>
    ''' <returns>cntDelRec:削除件数</returns>
    ''' <remarks>課税仕入１登録のデータを削除する（明細単位）</remarks>
    Public Function DeleteInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

        Try

            Dim params As New ParameterCollection
            Dim sql As String = ""

            'SQL作成
            sql += "DELETE FROM T_ShzKazeiShiire%NENDO% "
            sql += "WHERE JimushoID = @JimushoID "
            sql += "AND   NaibuID   = @NaibuID "

            'パラメータ設定
            params.Add("@JimushoID")
            ' Both parameters are created once without values and reused for every row; each pass
            ' overwrites both values before executing.
            params.Add("@NaibuID")

            '削除処理実行
            Dim rec As Integer = 0
            ' ds must contain a table named T_ShzKazeiShiire, because its Rows are read directly.
            ' With no rows, nothing is executed and 0 is returned. For rows keyed A/1, A/1 and B/2
            ' with one stored record per key, and counts taken as rows affected, the first A/1
            ' gives 1, the repeat gives 0 and B/2 gives 1, so the result is 2.
            For Each dr As DataRow In ds.Tables("T_ShzKazeiShiire").Rows

                'パラメータに値設定
                params.Items("@JimushoID").Value = dr("JimushoID")
                ' Only JimushoID and NaibuID are read from each row; any other columns are
                ' ignored.
                params.Items("@NaibuID").Value = dr("NaibuID")

                '削除実行
                If con Is Nothing Then
                    ' Counts accumulate in rec across rows and are returned only if every row's
                    ' delete completes; a failure on any row rethrows and no count is returned.
                    rec += ExecDelete(sql, params, DataVersion)
                Else
                    rec += ExecDelete(con, trans, sql, params, DataVersion)
                End If

            Next

            ' 件数返す
            Return rec
        Catch ex As Exception
            Throw ex
        End Try

    End Function
#End Region

#Region "INSERT"

    ''' <summary>
    ''' 課税仕入１登録－データ追加
    ''' </summary>
    ''' <returns>cntInsRec:登録件数</returns>
    ''' <remarks>課税仕入１登録のデータを追加する</remarks>
    Public Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo

        Try
            'パラメータ設定
            Dim params As New ParameterCollection

            'SQL作成
            Dim sql As New System.Text.StringBuilder
            ' The INSERT leaves out RowVersion, which SelectInfo reads back, and the VALUES list
            ' below must keep the same column order as this list.
            sql.Append("INSERT INTO T_ShzKazeiShiire%NENDO% ")
            sql.Append("( ")
            sql.Append("	JimushoID, ")
            sql.Append("	NaibuID, ")

            sql.Append("	KazeiShiireKingaku1, ")
            sql.Append("	KazeiShiireKingaku1Kbn, ")
            sql.Append("	KazeiShiireKingaku2, ")
            sql.Append("	KazeiShiireKingaku2Kbn, ")
            sql.Append("	KazeiShiireKingaku3, ")
            sql.Append("	KazeiShiireKingaku4, ")
            sql.Append("	KazeiShiireKingaku4Kbn, ")
            sql.Append("	KazeiShiireKingaku5, ")
            sql.Append("	KazeiShiireKingaku5Kbn, ")
            sql.Append("	KazeiShiireKingaku6, ")
            sql.Append("	KazeiShiireKingaku7, ")
            sql.Append("	KazeiShiireKingaku7Kbn, ")
            sql.Append("	KazeiShiireKingaku8, ")
            sql.Append("	KazeiShiireKingaku8Kbn, ")
            sql.Append("	KazeiShiireKingaku9, ")
            sql.Append("	KazeiShiireShotokuName, ")
            sql.Append("	KazeiShiireKingaku10, ")
            sql.Append("	KazeiShiireKingaku11, ")
            sql.Append("	KazeiShiireKingaku12, ")
            sql.Append("	KazeiShiireKingaku13, ")
            sql.Append("	KazeiShiireKingaku14, ")
            sql.Append("	KazeiShiireKingaku15, ")
            sql.Append("	KazeiShiireKingaku16, ")
            sql.Append("	KazeiShiireKaribarai, ")
            sql.Append("	KazeiShiire16Zeikomi, ")
            sql.Append("	KazeiShiireKingaku17, ")

            sql.Append("	LastUpdateUserID, ")
            sql.Append("	LastUpdateTime ")
            sql.Append(")VALUES( ")
            sql.Append("	@JimushoID, ")
            sql.Append("	@NaibuID, ")

            sql.Append("	@KazeiShiireKingaku1, ")
            sql.Append("	@KazeiShiireKingaku1Kbn, ")
            sql.Append("	@KazeiShiireKingaku2, ")
            sql.Append("	@KazeiShiireKingaku2Kbn, ")
            sql.Append("	@KazeiShiireKingaku3, ")
            sql.Append("	@KazeiShiireKingaku4, ")
            sql.Append("	@KazeiShiireKingaku4Kbn, ")
            sql.Append("	@KazeiShiireKingaku5, ")
            sql.Append("	@KazeiShiireKingaku5Kbn, ")
            sql.Append("	@KazeiShiireKingaku6, ")
            sql.Append("	@KazeiShiireKingaku7, ")
            sql.Append("	@KazeiShiireKingaku7Kbn, ")
            sql.Append("	@KazeiShiireKingaku8, ")
            sql.Append("	@KazeiShiireKingaku8Kbn, ")
            sql.Append("	@KazeiShiireKingaku9, ")
            sql.Append("	@KazeiShiireShotokuName, ")
            sql.Append("	@KazeiShiireKingaku10, ")
            sql.Append("	@KazeiShiireKingaku11, ")
            sql.Append("	@KazeiShiireKingaku12, ")
            sql.Append("	@KazeiShiireKingaku13, ")
            sql.Append("	@KazeiShiireKingaku14, ")
            sql.Append("	@KazeiShiireKingaku15, ")
            sql.Append("	@KazeiShiireKingaku16, ")
            sql.Append("	@KazeiShiireKaribarai, ")
            sql.Append("	@KazeiShiire16Zeikomi, ")
            sql.Append("	@KazeiShiireKingaku17, ")

            sql.Append("	@LastUpdateUserID, ")
            ' LastUpdateTime is taken from the database server clock through getdate(), not from
            ' any value in the row.
            sql.Append("	getdate() ")
            sql.Append(") ")

            Dim sql1 As String = sql.ToString

            ' Each parameter is registered once with no value. The loop assigns values before
            ' every execution, reusing the same collection for all rows.
            params.Add("@JimushoID")
            params.Add("@NaibuID")

            params.Add("@KazeiShiireKingaku1")
            params.Add("@KazeiShiireKingaku1Kbn")
            params.Add("@KazeiShiireKingaku2")
            params.Add("@KazeiShiireKingaku2Kbn")
            params.Add("@KazeiShiireKingaku3")
            params.Add("@KazeiShiireKingaku4")
            params.Add("@KazeiShiireKingaku4Kbn")
            params.Add("@KazeiShiireKingaku5")
            params.Add("@KazeiShiireKingaku5Kbn")
            params.Add("@KazeiShiireKingaku6")
            params.Add("@KazeiShiireKingaku7")
            params.Add("@KazeiShiireKingaku7Kbn")
            params.Add("@KazeiShiireKingaku8")
            params.Add("@KazeiShiireKingaku8Kbn")
            params.Add("@KazeiShiireKingaku9")
            params.Add("@KazeiShiireShotokuName")
            params.Add("@KazeiShiireKingaku10")
            params.Add("@KazeiShiireKingaku11")
            params.Add("@KazeiShiireKingaku12")
            params.Add("@KazeiShiireKingaku13")
            params.Add("@KazeiShiireKingaku14")
            params.Add("@KazeiShiireKingaku15")
            params.Add("@KazeiShiireKingaku16")
            params.Add("@KazeiShiireKaribarai")
            params.Add("@KazeiShiire16Zeikomi")
            params.Add("@KazeiShiireKingaku17")

            params.Add("@LastUpdateUserID")

            'Insert処理実行
            Dim rec As Integer = 0
            ' Every row of the T_ShzKazeiShiire table becomes one INSERT. With no rows, nothing is
            ' executed and 0 is returned.
            For Each dr As DataRow In ds.Tables("T_ShzKazeiShiire").Rows

                ' The key comes from the method arguments, not from the row, so every row is
                ' written under the same JimushoID and NaibuID. For two rows with arguments A and
                ' 1, both INSERTs use A and 1 whatever the rows hold.
                params.Items("@JimushoID").Value = JimushoID
                params.Items("@NaibuID").Value = NaibuID

                params.Items("@KazeiShiireKingaku1").Value = dr("KazeiShiireKingaku1")
                params.Items("@KazeiShiireKingaku1Kbn").Value = dr("KazeiShiireKingaku1Kbn")
                params.Items("@KazeiShiireKingaku2").Value = dr("KazeiShiireKingaku2")
                params.Items("@KazeiShiireKingaku2Kbn").Value = dr("KazeiShiireKingaku2Kbn")
                params.Items("@KazeiShiireKingaku3").Value = dr("KazeiShiireKingaku3")
                params.Items("@KazeiShiireKingaku4").Value = dr("KazeiShiireKingaku4")
                params.Items("@KazeiShiireKingaku4Kbn").Value = dr("KazeiShiireKingaku4Kbn")
                params.Items("@KazeiShiireKingaku5").Value = dr("KazeiShiireKingaku5")
                params.Items("@KazeiShiireKingaku5Kbn").Value = dr("KazeiShiireKingaku5Kbn")
                params.Items("@KazeiShiireKingaku6").Value = dr("KazeiShiireKingaku6")
                params.Items("@KazeiShiireKingaku7").Value = dr("KazeiShiireKingaku7")
                params.Items("@KazeiShiireKingaku7Kbn").Value = dr("KazeiShiireKingaku7Kbn")
                params.Items("@KazeiShiireKingaku8").Value = dr("KazeiShiireKingaku8")
                params.Items("@KazeiShiireKingaku8Kbn").Value = dr("KazeiShiireKingaku8Kbn")
                params.Items("@KazeiShiireKingaku9").Value = dr("KazeiShiireKingaku9")
                params.Items("@KazeiShiireShotokuName").Value = dr("KazeiShiireShotokuName")
                params.Items("@KazeiShiireKingaku10").Value = dr("KazeiShiireKingaku10")
                params.Items("@KazeiShiireKingaku11").Value = dr("KazeiShiireKingaku11")
                params.Items("@KazeiShiireKingaku12").Value = dr("KazeiShiireKingaku12")
                params.Items("@KazeiShiireKingaku13").Value = dr("KazeiShiireKingaku13")
                params.Items("@KazeiShiireKingaku14").Value = dr("KazeiShiireKingaku14")
                params.Items("@KazeiShiireKingaku15").Value = dr("KazeiShiireKingaku15")
                params.Items("@KazeiShiireKingaku16").Value = dr("KazeiShiireKingaku16")
                params.Items("@KazeiShiireKaribarai").Value = dr("KazeiShiireKaribarai")
                params.Items("@KazeiShiire16Zeikomi").Value = dr("KazeiShiire16Zeikomi")
                params.Items("@KazeiShiireKingaku17").Value = dr("KazeiShiireKingaku17")

                ' LastUpdateUserID is the only audit value taken from the row. The row must carry
                ' this column alongside every amount column, since the DataRow indexer throws for
                ' a column name it lacks.
                params.Items("@LastUpdateUserID").Value = dr("LastUpdateUserID")

                'Insert処理実行
                If con Is Nothing Then
                    ' rec sums the per-row counts. Rows inserted before a failing row are not
                    ' undone by this method itself.
                    rec += ExecInsert(sql1, params, DataVersion)
                Else
                    rec += ExecInsert(con, trans, sql1, params, DataVersion)
                End If

            Next

            ' 件数返す
            Return rec
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

#Region "データセット定義"

    ''' <summary>
    ''' 課税仕入１登録－データセット定義
    ''' </summary>
    ''' <returns>DataSet</returns>
    ''' <remarks>課税仕入１登録のデータセットを定義する</remarks>
    Private Function GetShzKazeiShiire() As DataSet

        ' Only the table name is defined; no columns, types or keys are declared here, and the
        ' name lacks the %NENDO% token used in the SQL.
        Try
            'データセット作成
            Dim ds As DataSet = New DataSet

            'テーブル追加
            ds.Tables.Add("T_ShzKazeiShiire")

            Return ds
        Catch ex As Exception
            Throw ex
        End Try

    End Function

#End Region

End Class
