' Reads, deletes and inserts rows of the table T_ShzShiireKojo%NENDO%, keyed by the pair JimushoID
' and NaibuID, through the Exec methods inherited from DacBase. Every public method builds its SQL
' as text with named parameters and then picks one of two Exec overloads. When con is Nothing, it
' calls the overload that takes only the SQL, parameters and DataVersion. Otherwise it passes the
' caller's connection and transaction. SelectInfo hands over GetShzShiireKojo as a callback that
' supplies a DataSet holding one table named T_ShzShiireKojo. InsertInfo and the DataSet overload
' of DeleteInfo look up rows in a table of that same name.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 消費税仕入控除
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ShzShiireKojoDac
	Inherits Jalnorex.Ixvorio.Framework.DataAccess.DacBase
	Implements ShzDacInterface


       ''' <summary>
       ''' データセットID取得
       ''' </summary>
       Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
           Get
               ' A fixed identifier required by ShzDacInterface. Returning a different string
               ' changes what any interface-based caller receives for this class.
               Return "ShzShiireKojoData"
           End Get
       End Property

	''' <summary>
	''' 消費税仕入控除情報取得
	''' </summary>
	Public Function SelectInfo(ByVal JimushoID As String, _
							   ByVal NaibuID As Integer, _
							   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
							   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo

		' Fetches at most the rows that match the given JimushoID and NaibuID. The column list is
		' fixed, so adding a table column means editing it here, in InsertInfo and in the rows
		' callers pass in.
		Try

			Dim spc As New ParameterCollection

			Dim sb As New StringBuilder

			' RowVersion is read here but InsertInfo never writes it, so inserted rows get
			' whatever value the database supplies for that column.
			sb.Append("SELECT ")
			sb.Append("	JimushoID, ")
			sb.Append("	NaibuID, ")
			sb.Append("	ShiireKojo1Iran, ")
			sb.Append("	ShiireKojo1IranKbn, ")
			sb.Append("	ShiireKojo1Roran, ")
			sb.Append("	ShiireKojo1RoranKbn, ")
			sb.Append("	ShiireKojo1Kazeishiire, ")
			sb.Append("	ShiireKojo2Iran, ")
			sb.Append("	ShiireKojo2IranKbn, ")
			sb.Append("	ShiireKojo2Roran, ")
			sb.Append("	ShiireKojo2RoranKbn, ")
			sb.Append("	ShiireKojo2Kazeishiire, ")
			sb.Append("	ShiireKojo3Iran, ")
			sb.Append("	ShiireKojo3Roran, ")
			sb.Append("	ShiireKojo3Kazeishiire, ")
			sb.Append("	ShiireKojo4Iran, ")
			sb.Append("	ShiireKojo4Roran, ")
			sb.Append("	ShiireKojo4Kazeishiire, ")
			sb.Append("	ShiireKojo5Iran, ")
			sb.Append("	ShiireKojo5IranKbn, ")
			sb.Append("	ShiireKojo5Roran, ")
			sb.Append("	ShiireKojo5RoranKbn, ")
			sb.Append("	ShiireKojo5Kazeishiire, ")
			sb.Append("	ShiireKojo6Iran, ")
			sb.Append("	ShiireKojo6Roran, ")
			sb.Append("	ShiireKojo6Kazeishiire, ")
			sb.Append("	ShiireKojo7Iran, ")
			sb.Append("	ShiireKojo7Roran, ")
			sb.Append("	ShiireKojo7Kazeishiire, ")
			sb.Append("	ShiireKojoShotokuName, ")
			sb.Append("	ShiireKojo8Iran, ")
			sb.Append("	ShiireKojo8Roran, ")
			sb.Append("	ShiireKojo8Kazeishiire, ")
			sb.Append("	ShiireKojo9Iran, ")
			sb.Append("	ShiireKojo9Roran, ")
			sb.Append("	ShiireKojo9Kazeishiire, ")
			sb.Append("	ShiireKojo10Iran, ")
			sb.Append("	ShiireKojo10Roran, ")
			sb.Append("	ShiireKojo10Kazeishiire, ")
			sb.Append("	ShiireKojo11Iran, ")
			sb.Append("	ShiireKojo11Roran, ")
			sb.Append("	ShiireKojo11Kazeishiire, ")
			sb.Append("	ShiireKojo12Kazeishiire, ")
			sb.Append("	ShiireKojo13Kazeishiire, ")
			sb.Append("	KoteiShisanKbn, ")
			sb.Append("	ShiireKinKbn, ")
			sb.Append("	OtherKbn, ")
			sb.Append("	Other, ")
			sb.Append("	TokushuJijo, ")
			sb.Append("	RowVersion, ")
			sb.Append("	LastUpdateUserID, ")
			sb.Append("	LastUpdateTime ")
			' The %NENDO% token is left in the SQL text exactly as written; this class never
			' replaces it and passes it unchanged to the Exec methods together with DataVersion.
			sb.Append(" FROM T_ShzShiireKojo%NENDO% ")
			sb.Append(" WHERE JimushoID = @JimushoID ")
			sb.Append(" AND   NaibuID   = @NaibuID ")

			Dim sql As String = sb.ToString

			' The key values are bound as parameters rather than joined into the SQL text. NaibuID
			' goes in as an Integer, so it matches the column as a number.
			spc.Add("@JimushoID", JimushoID)
			spc.Add("@NaibuID", NaibuID)

			' The caller's connection and transaction are used only when con is given. If trans is
			' left at Nothing, it is still passed along with con.
			If con Is Nothing Then
				' AddressOf GetShzShiireKojo passes the schema builder as a delegate, so the
				' DataSet comes back with its table named T_ShzShiireKojo.
				Return ExecSelect(sql, _
								  spc, _
								  AddressOf GetShzShiireKojo, _
								  DataVersion)
			Else
				Return ExecSelect(con, trans, _
								  sql, _
								  spc, _
								  AddressOf GetShzShiireKojo, _
								  DataVersion)
			End If

		Catch ex As Exception
			' Any failure while building or running the query reaches the caller as the same
			' exception object.
			Throw ex
		End Try

	End Function


	''' <summary>
	''' 消費税仕入控除削除
	''' </summary>
	Public Function DeleteInfo(ByVal JimushoID As String, _
							   ByVal NaibuID As Integer, _
							   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
							   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

		' Deletes by key and returns the count that ExecDelete reports. For example, if no row
		' matches the pair, the result is whatever ExecDelete returns for zero affected rows.
		Try

			Dim spc As New ParameterCollection

			Dim sql As String = ""
			' This uses the same table token and WHERE clause as SelectInfo, so a pair that
			' SelectInfo can read is exactly what this statement removes.
			sql &= "DELETE FROM T_ShzShiireKojo%NENDO% "
			sql &= "WHERE JimushoID = @JimushoID "
			sql &= "AND   NaibuID   = @NaibuID "

			spc.Add("@JimushoID", JimushoID)
			spc.Add("@NaibuID", NaibuID)

			If con Is Nothing Then
				Return ExecDelete(sql, _
								  spc, _
								  DataVersion)
			Else
				Return ExecDelete(con, trans, _
								  sql, _
								  spc, _
								  DataVersion)
			End If

		Catch ex As Exception
			Throw ex
		End Try

	End Function


	''' <summary>
	''' 消費税仕入控除削除
	''' </summary>
	Public Function DeleteInfo(ByVal ds As DataSet, _
							   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
							   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo

		' Deletes one key pair per row of ds.Tables("T_ShzShiireKojo") and adds up the per-row
		' results.
		Try

			Dim spc As New ParameterCollection

			Dim sql As String = ""
			sql &= "DELETE FROM T_ShzShiireKojo%NENDO% "
			sql &= "WHERE JimushoID = @JimushoID "
			sql &= "AND   NaibuID   = @NaibuID "

			' The parameters are registered once without values, and the loop overwrites their
			' values for each row. The names here must match those in the WHERE clause above.
			spc.Add("@JimushoID")
			spc.Add("@NaibuID")

			Dim cnt As Integer = 0

			Dim row As DataRow
			' DataTableCollection returns Nothing for a missing table name, so a DataSet without
			' T_ShzShiireKojo makes this loop throw. An empty table runs no statements and returns
			' 0.
			For Each row In ds.Tables("T_ShzShiireKojo").Rows

				' The key is read from the row's current values. A row already marked Deleted in
				' the DataSet throws when its fields are read like this.
				spc.Items("@JimushoID").Value = row("JimushoID")
				spc.Items("@NaibuID").Value = row("NaibuID")
				If con Is Nothing Then
					' Each row's count is added on. For example, three rows each matching one
					' record give 3, and a row whose key no longer exists adds nothing. Rows with
					' the same key run the same delete twice.
					cnt += ExecDelete(sql, spc, DataVersion)
				Else
					' Passing con and trans keeps every row's delete on the caller's connection
					' and transaction.
					cnt += ExecDelete(con, trans, sql, spc, DataVersion)
				End If

			Next

			Return cnt

		Catch ex As Exception
			Throw ex
		End Try

	End Function


	''' <summary>
	''' 消費税仕入控除追加
	''' </summary>
	Public Function InsertInfo(ByVal JimushoID As String, _
							   ByVal NaibuID As Integer, _
							   ByVal ds As DataSet, _
							   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
							   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
							   Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo

		' Inserts one record for each row of ds.Tables("T_ShzShiireKojo") and returns the sum of
		' the ExecInsert results.
		Try

			Dim spc As New ParameterCollection

			Dim sb As New StringBuilder
			' The column list and the VALUES list below must stay aligned position by position.
			' Each @name also needs a matching spc.Add and a value assignment in the loop.
			sb.Append("INSERT INTO T_ShzShiireKojo%NENDO% ")
			sb.Append("( ")
			sb.Append("	JimushoID, ")
			sb.Append("	NaibuID, ")
			sb.Append("	ShiireKojo1Iran, ")
			sb.Append("	ShiireKojo1IranKbn, ")
			sb.Append("	ShiireKojo1Roran, ")
			sb.Append("	ShiireKojo1RoranKbn, ")
			sb.Append("	ShiireKojo1Kazeishiire, ")
			sb.Append("	ShiireKojo2Iran, ")
			sb.Append("	ShiireKojo2IranKbn, ")
			sb.Append("	ShiireKojo2Roran, ")
			sb.Append("	ShiireKojo2RoranKbn, ")
			sb.Append("	ShiireKojo2Kazeishiire, ")
			sb.Append("	ShiireKojo3Iran, ")
			sb.Append("	ShiireKojo3Roran, ")
			sb.Append("	ShiireKojo3Kazeishiire, ")
			sb.Append("	ShiireKojo4Iran, ")
			sb.Append("	ShiireKojo4Roran, ")
			sb.Append("	ShiireKojo4Kazeishiire, ")
			sb.Append("	ShiireKojo5Iran, ")
			sb.Append("	ShiireKojo5IranKbn, ")
			sb.Append("	ShiireKojo5Roran, ")
			sb.Append("	ShiireKojo5RoranKbn, ")
			sb.Append("	ShiireKojo5Kazeishiire, ")
			sb.Append("	ShiireKojo6Iran, ")
			sb.Append("	ShiireKojo6Roran, ")
			sb.Append("	ShiireKojo6Kazeishiire, ")
			sb.Append("	ShiireKojo7Iran, ")
			sb.Append("	ShiireKojo7Roran, ")
			sb.Append("	ShiireKojo7Kazeishiire, ")
			sb.Append("	ShiireKojoShotokuName, ")
			sb.Append("	ShiireKojo8Iran, ")
			sb.Append("	ShiireKojo8Roran, ")
			sb.Append("	ShiireKojo8Kazeishiire, ")
			sb.Append("	ShiireKojo9Iran, ")
			sb.Append("	ShiireKojo9Roran, ")
			sb.Append("	ShiireKojo9Kazeishiire, ")
			sb.Append("	ShiireKojo10Iran, ")
			sb.Append("	ShiireKojo10Roran, ")
			sb.Append("	ShiireKojo10Kazeishiire, ")
			sb.Append("	ShiireKojo11Iran, ")
			sb.Append("	ShiireKojo11Roran, ")
			sb.Append("	ShiireKojo11Kazeishiire, ")
			sb.Append("	ShiireKojo12Kazeishiire, ")
			sb.Append("	ShiireKojo13Kazeishiire, ")
			sb.Append("	KoteiShisanKbn, ")
			sb.Append("	ShiireKinKbn, ")
			sb.Append("	OtherKbn, ")
			sb.Append("	Other, ")
			sb.Append("	TokushuJijo, ")
			' RowVersion is not in this list, so no value for it is sent from the row.
			sb.Append("	LastUpdateUserID, ")
			sb.Append("	LastUpdateTime ")
			sb.Append(")VALUES( ")
			sb.Append("	@JimushoID, ")
			sb.Append("	@NaibuID, ")
			sb.Append("	@ShiireKojo1Iran, ")
			sb.Append("	@ShiireKojo1IranKbn, ")
			sb.Append("	@ShiireKojo1Roran, ")
			sb.Append("	@ShiireKojo1RoranKbn, ")
			sb.Append("	@ShiireKojo1Kazeishiire, ")
			sb.Append("	@ShiireKojo2Iran, ")
			sb.Append("	@ShiireKojo2IranKbn, ")
			sb.Append("	@ShiireKojo2Roran, ")
			sb.Append("	@ShiireKojo2RoranKbn, ")
			sb.Append("	@ShiireKojo2Kazeishiire, ")
			sb.Append("	@ShiireKojo3Iran, ")
			sb.Append("	@ShiireKojo3Roran, ")
			sb.Append("	@ShiireKojo3Kazeishiire, ")
			sb.Append("	@ShiireKojo4Iran, ")
			sb.Append("	@ShiireKojo4Roran, ")
			sb.Append("	@ShiireKojo4Kazeishiire, ")
			sb.Append("	@ShiireKojo5Iran, ")
			sb.Append("	@ShiireKojo5IranKbn, ")
			sb.Append("	@ShiireKojo5Roran, ")
			sb.Append("	@ShiireKojo5RoranKbn, ")
			sb.Append("	@ShiireKojo5Kazeishiire, ")
			sb.Append("	@ShiireKojo6Iran, ")
			sb.Append("	@ShiireKojo6Roran, ")
			sb.Append("	@ShiireKojo6Kazeishiire, ")
			sb.Append("	@ShiireKojo7Iran, ")
			sb.Append("	@ShiireKojo7Roran, ")
			sb.Append("	@ShiireKojo7Kazeishiire, ")
			sb.Append("	@ShiireKojoShotokuName, ")
			sb.Append("	@ShiireKojo8Iran, ")
			sb.Append("	@ShiireKojo8Roran, ")
			sb.Append("	@ShiireKojo8Kazeishiire, ")
			sb.Append("	@ShiireKojo9Iran, ")
			sb.Append("	@ShiireKojo9Roran, ")
			sb.Append("	@ShiireKojo9Kazeishiire, ")
			sb.Append("	@ShiireKojo10Iran, ")
			sb.Append("	@ShiireKojo10Roran, ")
			sb.Append("	@ShiireKojo10Kazeishiire, ")
			sb.Append("	@ShiireKojo11Iran, ")
			sb.Append("	@ShiireKojo11Roran, ")
			sb.Append("	@ShiireKojo11Kazeishiire, ")
			sb.Append("	@ShiireKojo12Kazeishiire, ")
			sb.Append("	@ShiireKojo13Kazeishiire, ")
			sb.Append("	@KoteiShisanKbn, ")
			sb.Append("	@ShiireKinKbn, ")
			sb.Append("	@OtherKbn, ")
			sb.Append("	@Other, ")
			sb.Append("	@TokushuJijo, ")
			sb.Append("	@LastUpdateUserID, ")
			' LastUpdateTime takes the server clock from getdate(), so any LastUpdateTime value in
			' the row is ignored and has no parameter.
			sb.Append("	getdate() ")
			sb.Append(") ")

			Dim sql As String = sb.ToString

			' All parameters are created once without values and then reused for every row. Only
			' their values change inside the loop.
			spc.Add("@JimushoID")
			spc.Add("@NaibuID")
			spc.Add("@ShiireKojo1Iran")
			spc.Add("@ShiireKojo1IranKbn")
			spc.Add("@ShiireKojo1Roran")
			spc.Add("@ShiireKojo1RoranKbn")
			spc.Add("@ShiireKojo1Kazeishiire")
			spc.Add("@ShiireKojo2Iran")
			spc.Add("@ShiireKojo2IranKbn")
			spc.Add("@ShiireKojo2Roran")
			spc.Add("@ShiireKojo2RoranKbn")
			spc.Add("@ShiireKojo2Kazeishiire")
			spc.Add("@ShiireKojo3Iran")
			spc.Add("@ShiireKojo3Roran")
			spc.Add("@ShiireKojo3Kazeishiire")
			spc.Add("@ShiireKojo4Iran")
			spc.Add("@ShiireKojo4Roran")
			spc.Add("@ShiireKojo4Kazeishiire")
			spc.Add("@ShiireKojo5Iran")
			spc.Add("@ShiireKojo5IranKbn")
			spc.Add("@ShiireKojo5Roran")
			spc.Add("@ShiireKojo5RoranKbn")
			spc.Add("@ShiireKojo5Kazeishiire")
			spc.Add("@ShiireKojo6Iran")
			spc.Add("@ShiireKojo6Roran")
			spc.Add("@ShiireKojo6Kazeishiire")
			spc.Add("@ShiireKojo7Iran")
			spc.Add("@ShiireKojo7Roran")
			spc.Add("@ShiireKojo7Kazeishiire")
			spc.Add("@ShiireKojoShotokuName")
			spc.Add("@ShiireKojo8Iran")
			spc.Add("@ShiireKojo8Roran")
			spc.Add("@ShiireKojo8Kazeishiire")
			spc.Add("@ShiireKojo9Iran")
			spc.Add("@ShiireKojo9Roran")
			spc.Add("@ShiireKojo9Kazeishiire")
			spc.Add("@ShiireKojo10Iran")
			spc.Add("@ShiireKojo10Roran")
			spc.Add("@ShiireKojo10Kazeishiire")
			spc.Add("@ShiireKojo11Iran")
			spc.Add("@ShiireKojo11Roran")
			spc.Add("@ShiireKojo11Kazeishiire")
			spc.Add("@ShiireKojo12Kazeishiire")
			spc.Add("@ShiireKojo13Kazeishiire")
			spc.Add("@KoteiShisanKbn")
			spc.Add("@ShiireKinKbn")
			spc.Add("@OtherKbn")
			spc.Add("@Other")
			spc.Add("@TokushuJijo")
			spc.Add("@LastUpdateUserID")

			' Holds the running total of the ExecInsert results across all rows.
			Dim cnt As Integer = 0

			Dim row As DataRow
			' As in DeleteInfo, a DataSet without this table name makes the loop throw, and an
			' empty table inserts nothing and returns 0.
			For Each row In ds.Tables("T_ShzShiireKojo").Rows

				' The key comes from the method arguments, not from the row. Every inserted record
				' therefore gets the same JimushoID and NaibuID, and any key columns in the row
				' are ignored.
				spc.Items("@JimushoID").Value = JimushoID
				spc.Items("@NaibuID").Value = NaibuID
				' Values are read by column name, so every row must carry each of these columns; a
				' missing column makes the DataRow indexer throw.
				spc.Items("@ShiireKojo1Iran").Value = row("ShiireKojo1Iran")
				spc.Items("@ShiireKojo1IranKbn").Value = row("ShiireKojo1IranKbn")
				spc.Items("@ShiireKojo1Roran").Value = row("ShiireKojo1Roran")
				spc.Items("@ShiireKojo1RoranKbn").Value = row("ShiireKojo1RoranKbn")
				spc.Items("@ShiireKojo1Kazeishiire").Value = row("ShiireKojo1Kazeishiire")
				spc.Items("@ShiireKojo2Iran").Value = row("ShiireKojo2Iran")
				spc.Items("@ShiireKojo2IranKbn").Value = row("ShiireKojo2IranKbn")
				spc.Items("@ShiireKojo2Roran").Value = row("ShiireKojo2Roran")
				spc.Items("@ShiireKojo2RoranKbn").Value = row("ShiireKojo2RoranKbn")
				spc.Items("@ShiireKojo2Kazeishiire").Value = row("ShiireKojo2Kazeishiire")
				spc.Items("@ShiireKojo3Iran").Value = row("ShiireKojo3Iran")
				spc.Items("@ShiireKojo3Roran").Value = row("ShiireKojo3Roran")
				spc.Items("@ShiireKojo3Kazeishiire").Value = row("ShiireKojo3Kazeishiire")
				spc.Items("@ShiireKojo4Iran").Value = row("ShiireKojo4Iran")
				spc.Items("@ShiireKojo4Roran").Value = row("ShiireKojo4Roran")
				spc.Items("@ShiireKojo4Kazeishiire").Value = row("ShiireKojo4Kazeishiire")
				spc.Items("@ShiireKojo5Iran").Value = row("ShiireKojo5Iran")
				spc.Items("@ShiireKojo5IranKbn").Value = row("ShiireKojo5IranKbn")
				spc.Items("@ShiireKojo5Roran").Value = row("ShiireKojo5Roran")
				spc.Items("@ShiireKojo5RoranKbn").Value = row("ShiireKojo5RoranKbn")
				spc.Items("@ShiireKojo5Kazeishiire").Value = row("ShiireKojo5Kazeishiire")
				spc.Items("@ShiireKojo6Iran").Value = row("ShiireKojo6Iran")
				spc.Items("@ShiireKojo6Roran").Value = row("ShiireKojo6Roran")
				spc.Items("@ShiireKojo6Kazeishiire").Value = row("ShiireKojo6Kazeishiire")
				spc.Items("@ShiireKojo7Iran").Value = row("ShiireKojo7Iran")
				spc.Items("@ShiireKojo7Roran").Value = row("ShiireKojo7Roran")
				spc.Items("@ShiireKojo7Kazeishiire").Value = row("ShiireKojo7Kazeishiire")
				spc.Items("@ShiireKojoShotokuName").Value = row("ShiireKojoShotokuName")
				spc.Items("@ShiireKojo8Iran").Value = row("ShiireKojo8Iran")
				spc.Items("@ShiireKojo8Roran").Value = row("ShiireKojo8Roran")
				spc.Items("@ShiireKojo8Kazeishiire").Value = row("ShiireKojo8Kazeishiire")
				spc.Items("@ShiireKojo9Iran").Value = row("ShiireKojo9Iran")
				spc.Items("@ShiireKojo9Roran").Value = row("ShiireKojo9Roran")
				spc.Items("@ShiireKojo9Kazeishiire").Value = row("ShiireKojo9Kazeishiire")
				spc.Items("@ShiireKojo10Iran").Value = row("ShiireKojo10Iran")
				spc.Items("@ShiireKojo10Roran").Value = row("ShiireKojo10Roran")
				spc.Items("@ShiireKojo10Kazeishiire").Value = row("ShiireKojo10Kazeishiire")
				spc.Items("@ShiireKojo11Iran").Value = row("ShiireKojo11Iran")
				spc.Items("@ShiireKojo11Roran").Value = row("ShiireKojo11Roran")
				spc.Items("@ShiireKojo11Kazeishiire").Value = row("ShiireKojo11Kazeishiire")
				spc.Items("@ShiireKojo12Kazeishiire").Value = row("ShiireKojo12Kazeishiire")
				spc.Items("@ShiireKojo13Kazeishiire").Value = row("ShiireKojo13Kazeishiire")
				spc.Items("@KoteiShisanKbn").Value = row("KoteiShisanKbn")
				spc.Items("@ShiireKinKbn").Value = row("ShiireKinKbn")
				spc.Items("@OtherKbn").Value = row("OtherKbn")
				spc.Items("@Other").Value = row("Other")
				spc.Items("@TokushuJijo").Value = row("TokushuJijo")
				' Unlike the key, the user ID is taken from each row rather than from an argument.
				spc.Items("@LastUpdateUserID").Value = row("LastUpdateUserID")

				If con Is Nothing Then
					' With several rows, the same key pair is inserted once per row. Whether the
					' later rows are accepted depends on the table's constraints.
					cnt += ExecInsert(sql, spc, DataVersion)
				Else
					cnt += ExecInsert(con, trans, sql, spc, DataVersion)
				End If

			Next

			' The total of the per-row results. For example, two rows that each insert one record
			' return 2.
			Return cnt

		Catch ex As Exception
			' A failure partway through the loop leaves earlier rows already sent. Only a
			' transaction supplied by the caller decides whether those rows remain.
			Throw ex
		End Try

	End Function


#Region " データテーブルスキーマー取得 "

	''' <summary>
	''' 消費税仕入控除データテーブルスキーマー取得
	''' </summary>
	Private Function GetShzShiireKojo() As DataSet

		' Builds a DataSet holding one empty table named T_ShzShiireKojo with no columns defined.
		' The name must match the one InsertInfo and DeleteInfo(ds) look up.
		Try

			Dim ds As New DataSet
			ds.Tables.Add("T_ShzShiireKojo")

			' A new DataSet is created on each call, so separate selects never share the same
			' table object.
			Return ds

		Catch ex As Exception
			Throw ex
		End Try

	End Function

#End Region

End Class
