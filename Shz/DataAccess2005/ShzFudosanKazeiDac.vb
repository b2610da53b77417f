' Reads, deletes and inserts rows of the T_ShzFudosanKazei%NENDO% table, where each row is
' identified by a JimushoID and NaibuID pair, through the execution helpers of the inherited
' DacBase. Every public method builds parameterized SQL and then picks one of two base-class
' overloads. When con is Nothing it uses the overload without a connection; otherwise it runs on
' the caller's con and trans, so the caller owns any transaction, commit and rollback. SelectInfo
' hands ExecSelect the GetShzFudosanKazei factory, whose dataset carries the table name
' T_ShzFudosanKazei, the same name the dataset overloads of DeleteInfo and InsertInfo read rows
' from. The %NENDO% token is left in every SQL string and passed to the base class together with
' DataVersion; no method here replaces it.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
''' <summary>
''' 不動産取得税データアクセスクラス
''' </summary>
<ClassVersion("1.0.0")> Public Class ShzFudosanKazeiDac
#Region " Properties "
	Inherits Framework.DataAccess.DacBase
	Implements ShzDacInterface

	''' <summary>
	''' Fixed identifier required by ShzDacInterface; it is a different string from the table name
	''' T_ShzFudosanKazei used inside the datasets.
	''' </summary>
	Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
		Get
			' Callers that compare this id must use exactly this spelling, including the trailing
			' Data.
			Return "ShzFudosanKazeiData"
		End Get
	End Property
#End Region

#Region " Methods "
	''' <summary>
	''' 不動産取得税情報取得
	''' </summary>
	''' <param name="JimushoID">委託者ID</param>
	''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">トランザクションコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
	Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ShzDacInterface.SelectInfo
		' Any exception from building the SQL or from the base class reaches the caller unchanged
		' in type; nothing is logged or rolled back here.
		Try

			' パラメタコレクションのインスタンスを作成する
			Dim paramList As New Framework.DataAccess.DacBase.ParameterCollection

			' ｾﾚｸﾄ文の生成
			Dim Sql As New Text.StringBuilder
			'-- 2017.12月改正対応 ADD BEGIN
            Sql.Append("SELECT ")
            ' This column list must stay in step with the column, VALUES and parameter lists in
            ' InsertInfo. A column added only here would be read but never written back by
            ' InsertInfo.
            Sql.Append("	JimushoID, ")
            Sql.Append("	NaibuID, ")
            Sql.Append(" FudosanKazei1A, ")
            Sql.Append("	FudosanKazei1B, ")
            Sql.Append("	FudosanKazei1C, ")
            Sql.Append("	FudosanKazei2A, ")
            Sql.Append("	FudosanKazei2B, ")
            Sql.Append("	FudosanKazei2C, ")
            Sql.Append("	FudosanKazeiName3, ")
            Sql.Append("	FudosanKazei3A, ")
            Sql.Append("	FudosanKazei3B, ")
            Sql.Append("	FudosanKazei3C, ")
            Sql.Append("	FudosanKazei4A, ")
            Sql.Append("	FudosanKazei4B, ")
            Sql.Append("	FudosanKazei4C, ")
            Sql.Append("	FudosanKazei5A, ")
            Sql.Append("	FudosanKazei5B, ")
            Sql.Append("	FudosanKazei5C, ")
            Sql.Append("	FudosanKazei6A, ")
            Sql.Append("	FudosanKazei6B, ")
            Sql.Append("	FudosanKazei7A, ")
            Sql.Append("	FudosanKazei7C, ")
            Sql.Append("	FudosanKazei8A, ")
            Sql.Append("	FudosanKazei8B, ")
            Sql.Append("	FudosanKazei9A, ")
            Sql.Append("	FudosanKazei9B, ")
            Sql.Append("	FudosanKazei10A, ")
            Sql.Append("	FudosanKazei10B, ")
            Sql.Append("	FudosanKazei10C, ")
            Sql.Append("	FudosanKazei11A, ")
            Sql.Append("	FudosanKazei11B, ")
            Sql.Append("	FudosanKazei11C, ")
            Sql.Append("	FudosanKazeiName12, ")
            Sql.Append("	FudosanKazei12A, ")
            Sql.Append("	FudosanKazei12B, ")
            Sql.Append("	FudosanKazei12C, ")
            Sql.Append("	FudosanKazei13A, ")
            Sql.Append("	FudosanKazei13B, ")
            Sql.Append("	FudosanKazei13C, ")
            Sql.Append("	FudosanKazei14A, ")
            Sql.Append("	FudosanKazei14B, ")
            Sql.Append("	FudosanKazei14C, ")
            Sql.Append("	FudosanKazei15A, ")
            ' RowVersion appears only in this select list; InsertInfo never supplies it, so its
            ' value always comes from the database side.
            Sql.Append("	RowVersion, ")
            Sql.Append("	LastUpdateUserID, ")
            Sql.Append("	LastUpdateTime ")
            ' The %NENDO% token is part of the table name and is sent unresolved to ExecSelect
            ' along with DataVersion.
            Sql.Append(" FROM T_ShzFudosanKazei%NENDO% ")
            '-- 2017.12月改正対応 ADD END
            Sql.Append(" WHERE JimushoID = @JimushoID ")
			' Both keys filter the rows, so the result holds every row stored under this JimushoID
			' and NaibuID pair, or none.
			Sql.Append(" AND   NaibuID   = @NaibuID ")

			'パラメータの編集
			paramList.Add("@JimushoID", JimushoID)
			' NaibuID is bound as an Integer and JimushoID as a String, matching the parameter
			' types of the method.
			paramList.Add("@NaibuID", NaibuID)

			' With no connection the base class runs the query on its own; with a connection,
			' trans is passed on as given, even when it is Nothing.
			If con Is Nothing Then
				' The GetShzFudosanKazei delegate supplies the dataset with the table name
				' T_ShzFudosanKazei, which the dataset overloads below rely on.
				Return ExecSelect(Sql.ToString, paramList, AddressOf GetShzFudosanKazei, DataVersion)
			Else
                Return ExecSelect(con, trans, Sql.ToString, paramList, AddressOf GetShzFudosanKazei, DataVersion)
			End If

		Catch ex As Exception
			' The same exception object is rethrown, so callers see the original exception type.
			Throw ex
		End Try
	End Function
	''' <summary>
	''' 不動産取得税情報削除
	''' </summary>
	''' <param name="JimushoID">委託者ID</param>
	''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">トランザクションコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響を受けた行数</returns>
	Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
		' This overload removes all rows for one key pair with a single statement, whatever their
		' number.
		Try
			' パラメータコレクションのインスタンスを作成する
			Dim paramList As New Framework.DataAccess.DacBase.ParameterCollection

			' SQL文の生成
			Dim Sql As String = ""
			' The same %NENDO% table token as in SelectInfo is used, so a select and a delete
			' given the same DataVersion address the same table text.
			Sql += "DELETE FROM T_ShzFudosanKazei%NENDO% "
			Sql += "WHERE JimushoID = @JimushoID "
			Sql += "AND   NaibuID   = @NaibuID "

			'パラメータの編集
            paramList.Add("@JimushoID", JimushoID)
			' These two parameters are the only filter; the statement deletes every row that
			' matches both values.
			paramList.Add("@NaibuID", NaibuID)

			' The same connection choice as in SelectInfo applies, so a delete can share the
			' caller's transaction with an insert that follows it.
			If con Is Nothing Then
				' The count returned is whatever ExecDelete reports for this one statement.
				Return ExecDelete(Sql, paramList, DataVersion)
			Else
                Return ExecDelete(con, trans, Sql, paramList, DataVersion)
			End If
		Catch ex As Exception
			Throw ex
		End Try
	End Function
	''' <summary>
	''' 不動産取得税情報削除
	''' </summary>
	''' <param name="ds">データセット</param>
    ''' <param name="con">トランザクションコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>影響を受けた行数</returns>
	Public Function DeleteInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.DeleteInfo
		' This overload runs one DELETE per row of the given dataset, using each row's own
		' JimushoID and NaibuID.
		Try
			' The parameter collection is created once, with names only, and each loop pass
			' overwrites the two values, so no parameter is added twice.
			Dim paramList As Framework.DataAccess.DacBase.ParameterCollection
			Dim sqlText As String
			Dim c_count As Integer

			paramList = New Framework.DataAccess.DacBase.ParameterCollection
			sqlText = ""
			sqlText += "DELETE FROM T_ShzFudosanKazei%NENDO% "
			sqlText += "WHERE JimushoID = @JimushoID "
			sqlText += "AND   NaibuID   = @NaibuID "
			paramList.Add("@JimushoID")
			paramList.Add("@NaibuID")
			' Starting at zero means an empty T_ShzFudosanKazei table returns 0 without touching
			' the database.
			c_count = 0
			'-- 2015.06月改正対応 最後の明細行の後にNextでエラーになっていた MOD BEGIN
			Dim row1 As DataRow
            ' The table is looked up by name; a dataset without a table named T_ShzFudosanKazei
            ' gives Nothing here, and the loop then throws. Rows must not be in the Deleted state,
            ' because reading their fields would throw.
            For Each row1 In ds.Tables("T_ShzFudosanKazei").Rows
				'パラメータ設定
				paramList("@JimushoID").Value = row1("JimushoID")
                ' Values are copied from the row as they are, so a DBNull key is sent as a null
                ' parameter.
                paramList("@NaibuID").Value = row1("NaibuID")
                'SQLの実行
				If con Is Nothing Then
                    ' Each call's return value is added to the total, for example 1, 0 and 1 for
                    ' three rows give 2. That happens when two rows share a key pair and the first
                    ' call already removed the matching record.
                    c_count += ExecDelete(sqlText, paramList, DataVersion)
				Else
                    c_count += ExecDelete(con, trans, sqlText, paramList, DataVersion)
				End If
			Next
			'-- 2015.06月改正対応 最後の明細行の後にNextでエラーになっていた MOD END
			Return c_count
		Catch ex As Exception
			' A failure on any row stops the loop; deletes already run stay in effect unless the
			' caller rolls back trans.
			Throw ex
		End Try
	End Function
	''' <summary>
	''' 不動産取得税情報登録
	''' </summary>
	''' <param name="JimushoID">委託者ID</param>
	''' <param name="NaibuID">内部ID</param>
	''' <param name="ds">データセット</param>
	''' <param name="con">トランザクションコネクション</param>
	''' <param name="trans">トランザクション</param>
	''' <returns>影響を受けた行数</returns>
	Public Function InsertInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ShzDacInterface.InsertInfo
		' One INSERT is run for each row of the dataset's T_ShzFudosanKazei table, and every row
		' is keyed by the JimushoID and NaibuID arguments.
		Try

            Dim paramList As Framework.DataAccess.DacBase.ParameterCollection
            Dim Sql As System.Text.StringBuilder
            Dim sqlText As String
            Dim c_count As Integer

            ' As in DeleteInfo, the SQL and the parameter names are built once and reused for
            ' every row.
            paramList = New Framework.DataAccess.DacBase.ParameterCollection
            Sql = New Text.StringBuilder

            ' The insert column list matches the select list of SelectInfo, except that RowVersion
            ' is left out.
            Sql.Append("INSERT INTO T_ShzFudosanKazei%NENDO% ")
            Sql.Append("( ")
            Sql.Append("	JimushoID, ")
            Sql.Append("	NaibuID, ")
            Sql.Append("	FudosanKazei1A, ")
            Sql.Append("	FudosanKazei1B, ")
            Sql.Append("	FudosanKazei1C, ")
            Sql.Append("	FudosanKazei2A, ")
            Sql.Append("	FudosanKazei2B, ")
            Sql.Append("	FudosanKazei2C, ")
            Sql.Append("	FudosanKazeiName3, ")
            Sql.Append("	FudosanKazei3A, ")
            Sql.Append("	FudosanKazei3B, ")
            Sql.Append("	FudosanKazei3C, ")
            Sql.Append("	FudosanKazei4A, ")
            Sql.Append("	FudosanKazei4B, ")
            Sql.Append("	FudosanKazei4C, ")
            Sql.Append("	FudosanKazei5A, ")
            Sql.Append("	FudosanKazei5B, ")
            Sql.Append("	FudosanKazei5C, ")
            Sql.Append("	FudosanKazei6A, ")
            Sql.Append("	FudosanKazei6B, ")
            Sql.Append("	FudosanKazei7A, ")
            Sql.Append("	FudosanKazei7C, ")
            Sql.Append("	FudosanKazei8A, ")
            Sql.Append("	FudosanKazei8B, ")
            Sql.Append("	FudosanKazei9A, ")
            Sql.Append("	FudosanKazei9B, ")
            Sql.Append("	FudosanKazei10A, ")
            Sql.Append("	FudosanKazei10B, ")
            Sql.Append("	FudosanKazei10C, ")
            Sql.Append("	FudosanKazei11A, ")
            Sql.Append("	FudosanKazei11B, ")
            Sql.Append("	FudosanKazei11C, ")
            Sql.Append("	FudosanKazeiName12, ")
            Sql.Append("	FudosanKazei12A, ")
            Sql.Append("	FudosanKazei12B, ")
            Sql.Append("	FudosanKazei12C, ")
            Sql.Append("	FudosanKazei13A, ")
            Sql.Append("	FudosanKazei13B, ")
            Sql.Append("	FudosanKazei13C, ")
            Sql.Append("	FudosanKazei14A, ")
            Sql.Append("	FudosanKazei14B, ")
            Sql.Append("	FudosanKazei14C, ")
            Sql.Append("	FudosanKazei15A, ")
            Sql.Append("	LastUpdateUserID, ")
            Sql.Append("	LastUpdateTime ")
            ' Each placeholder after VALUES must line up with a column above and with a parameter
            ' added below by the same name.
            Sql.Append(")VALUES( ")
            Sql.Append("	@JimushoID, ")
            Sql.Append("	@NaibuID, ")
            Sql.Append("	@FudosanKazei1A, ")
            Sql.Append("	@FudosanKazei1B, ")
            Sql.Append("	@FudosanKazei1C, ")
            Sql.Append("	@FudosanKazei2A, ")
            Sql.Append("	@FudosanKazei2B, ")
            Sql.Append("	@FudosanKazei2C, ")
            Sql.Append("	@FudosanKazeiName3, ")
            Sql.Append("	@FudosanKazei3A, ")
            Sql.Append("	@FudosanKazei3B, ")
            Sql.Append("	@FudosanKazei3C, ")
            Sql.Append("	@FudosanKazei4A, ")
            Sql.Append("	@FudosanKazei4B, ")
            Sql.Append("	@FudosanKazei4C, ")
            Sql.Append("	@FudosanKazei5A, ")
            Sql.Append("	@FudosanKazei5B, ")
            Sql.Append("	@FudosanKazei5C, ")
            Sql.Append("	@FudosanKazei6A, ")
            Sql.Append("	@FudosanKazei6B, ")
            Sql.Append("	@FudosanKazei7A, ")
            Sql.Append("	@FudosanKazei7C, ")
            Sql.Append("	@FudosanKazei8A, ")
            Sql.Append("	@FudosanKazei8B, ")
            Sql.Append("	@FudosanKazei9A, ")
            Sql.Append("	@FudosanKazei9B, ")
            Sql.Append("	@FudosanKazei10A, ")
            Sql.Append("	@FudosanKazei10B, ")
            Sql.Append("	@FudosanKazei10C, ")
            Sql.Append("	@FudosanKazei11A, ")
            Sql.Append("	@FudosanKazei11B, ")
            Sql.Append("	@FudosanKazei11C, ")
            Sql.Append("	@FudosanKazeiName12, ")
            Sql.Append("	@FudosanKazei12A, ")
            Sql.Append("	@FudosanKazei12B, ")
            Sql.Append("	@FudosanKazei12C, ")
            Sql.Append("	@FudosanKazei13A, ")
            Sql.Append("	@FudosanKazei13B, ")
            Sql.Append("	@FudosanKazei13C, ")
            Sql.Append("	@FudosanKazei14A, ")
            Sql.Append("	@FudosanKazei14B, ")
            Sql.Append("	@FudosanKazei14C, ")
            Sql.Append("	@FudosanKazei15A, ")
            Sql.Append("	@LastUpdateUserID, ")
            ' LastUpdateTime is set from the server clock by getdate(), so any LastUpdateTime in
            ' the dataset rows is ignored.
            Sql.Append("	getdate() ")
            Sql.Append(") ")


            ' The SQL text is built once and reused unchanged for every row.
            sqlText = Sql.ToString

            ' Parameters are added with names only; their values are assigned per row inside the
            ' loop.
            paramList.Add("@JimushoID")
            paramList.Add("@NaibuID")

            paramList.Add("@FudosanKazei1A")
            paramList.Add("@FudosanKazei1B")
            paramList.Add("@FudosanKazei1C")
            paramList.Add("@FudosanKazei2A")
            paramList.Add("@FudosanKazei2B")
            paramList.Add("@FudosanKazei2C")
            paramList.Add("@FudosanKazeiName3")
            paramList.Add("@FudosanKazei3A")
            paramList.Add("@FudosanKazei3B")
            paramList.Add("@FudosanKazei3C")
            paramList.Add("@FudosanKazei4A")
            paramList.Add("@FudosanKazei4B")
            paramList.Add("@FudosanKazei4C")
            paramList.Add("@FudosanKazei5A")
            paramList.Add("@FudosanKazei5B")
            paramList.Add("@FudosanKazei5C")
            paramList.Add("@FudosanKazei6A")
            paramList.Add("@FudosanKazei6B")
            paramList.Add("@FudosanKazei7A")
            paramList.Add("@FudosanKazei7C")
            paramList.Add("@FudosanKazei8A")
            paramList.Add("@FudosanKazei8B")
            paramList.Add("@FudosanKazei9A")
            paramList.Add("@FudosanKazei9B")
            paramList.Add("@FudosanKazei10A")
            paramList.Add("@FudosanKazei10B")
            paramList.Add("@FudosanKazei10C")
            paramList.Add("@FudosanKazei11A")
            paramList.Add("@FudosanKazei11B")
            paramList.Add("@FudosanKazei11C")
            paramList.Add("@FudosanKazeiName12")
            paramList.Add("@FudosanKazei12A")
            paramList.Add("@FudosanKazei12B")
            paramList.Add("@FudosanKazei12C")
            paramList.Add("@FudosanKazei13A")
            paramList.Add("@FudosanKazei13B")
            paramList.Add("@FudosanKazei13C")
            paramList.Add("@FudosanKazei14A")
            paramList.Add("@FudosanKazei14B")
            paramList.Add("@FudosanKazei14C")
            paramList.Add("@FudosanKazei15A")

            ' LastUpdateUserID is bound per row, while its time partner needs no parameter because
            ' of getdate().
            paramList.Add("@LastUpdateUserID")

            ' A table with no rows returns 0 and runs no INSERT.
            c_count = 0
            Dim row1 As DataRow
            ' As in DeleteInfo, a missing table named T_ShzFudosanKazei makes this loop throw
            ' before any insert runs.
            For Each row1 In ds.Tables("T_ShzFudosanKazei").Rows
                'パラメータ設定

                paramList("@JimushoID").Value = JimushoID
                ' The keys come from the method arguments, not from the row, so any JimushoID or
                ' NaibuID column in the dataset is never read. Two rows therefore produce two
                ' inserts under the same key pair.
                paramList("@NaibuID").Value = NaibuID

                ' Every column named here must exist in the row's table, or the row indexer
                ' throws; DBNull values are passed through as nulls.
                paramList("@FudosanKazei1A").Value = row1("FudosanKazei1A")
                paramList("@FudosanKazei1B").Value = row1("FudosanKazei1B")
                paramList("@FudosanKazei1C").Value = row1("FudosanKazei1C")
                paramList("@FudosanKazei2A").Value = row1("FudosanKazei2A")
                paramList("@FudosanKazei2B").Value = row1("FudosanKazei2B")
                paramList("@FudosanKazei2C").Value = row1("FudosanKazei2C")
                paramList("@FudosanKazeiName3").Value = row1("FudosanKazeiName3")
                paramList("@FudosanKazei3A").Value = row1("FudosanKazei3A")
                paramList("@FudosanKazei3B").Value = row1("FudosanKazei3B")
                paramList("@FudosanKazei3C").Value = row1("FudosanKazei3C")
                paramList("@FudosanKazei4A").Value = row1("FudosanKazei4A")
                paramList("@FudosanKazei4B").Value = row1("FudosanKazei4B")
                paramList("@FudosanKazei4C").Value = row1("FudosanKazei4C")
                paramList("@FudosanKazei5A").Value = row1("FudosanKazei5A")
                paramList("@FudosanKazei5B").Value = row1("FudosanKazei5B")
                paramList("@FudosanKazei5C").Value = row1("FudosanKazei5C")
                paramList("@FudosanKazei6A").Value = row1("FudosanKazei6A")
                paramList("@FudosanKazei6B").Value = row1("FudosanKazei6B")
                paramList("@FudosanKazei7A").Value = row1("FudosanKazei7A")
                paramList("@FudosanKazei7C").Value = row1("FudosanKazei7C")
                paramList("@FudosanKazei8A").Value = row1("FudosanKazei8A")
                paramList("@FudosanKazei8B").Value = row1("FudosanKazei8B")
                paramList("@FudosanKazei9A").Value = row1("FudosanKazei9A")
                paramList("@FudosanKazei9B").Value = row1("FudosanKazei9B")
                paramList("@FudosanKazei10A").Value = row1("FudosanKazei10A")
                paramList("@FudosanKazei10B").Value = row1("FudosanKazei10B")
                paramList("@FudosanKazei10C").Value = row1("FudosanKazei10C")
                paramList("@FudosanKazei11A").Value = row1("FudosanKazei11A")
                paramList("@FudosanKazei11B").Value = row1("FudosanKazei11B")
                paramList("@FudosanKazei11C").Value = row1("FudosanKazei11C")
                paramList("@FudosanKazeiName12").Value = row1("FudosanKazeiName12")
                paramList("@FudosanKazei12A").Value = row1("FudosanKazei12A")
                paramList("@FudosanKazei12B").Value = row1("FudosanKazei12B")
                paramList("@FudosanKazei12C").Value = row1("FudosanKazei12C")
                paramList("@FudosanKazei13A").Value = row1("FudosanKazei13A")
                paramList("@FudosanKazei13B").Value = row1("FudosanKazei13B")
                paramList("@FudosanKazei13C").Value = row1("FudosanKazei13C")
                paramList("@FudosanKazei14A").Value = row1("FudosanKazei14A")
                paramList("@FudosanKazei14B").Value = row1("FudosanKazei14B")
                paramList("@FudosanKazei14C").Value = row1("FudosanKazei14C")
                paramList("@FudosanKazei15A").Value = row1("FudosanKazei15A")

                ' The user id is taken per row, so rows in one call may carry different users.
                paramList("@LastUpdateUserID").Value = row1("LastUpdateUserID")
                'SQLの実行
                If con Is Nothing Then
                    ' One INSERT runs per row and its result is added to the total, for example
                    ' two rows that each return 1 give 2.
                    c_count += ExecInsert(sqlText, paramList, DataVersion)
                Else
                    c_count += ExecInsert(con, trans, sqlText, paramList, DataVersion)
                End If
            Next

            ' The total is the sum of the ExecInsert results over all rows.
            Return c_count
		Catch ex As Exception
			' A failure on any row stops the loop; rows already inserted stay in effect unless the
			' caller rolls back trans.
			Throw ex
		End Try
	End Function
#End Region

#Region " Create Data "
	''' <summary>
	''' 不動産取得税
	''' </summary>
	''' <returns>データセット</returns>
	Private Function GetShzFudosanKazei() As DataSet
		' A new dataset is created on each call, so no state is shared between selects.
		Try
			' データセットのインスタンスを作成する
			Dim ds As New DataSet

			' データテーブルを生成 (マスタテーブル)
			ds.Tables.Add("T_ShzFudosanKazei")


			' The returned dataset holds one table named T_ShzFudosanKazei with no columns defined
			' here; its name is what DeleteInfo and InsertInfo look up.
			Return ds

		Catch ex As Exception
			' Exceptions from building the dataset go back to the calling ExecSelect unchanged.
			Throw ex
		End Try
	End Function
#End Region

End Class
