Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

''' <summary>
''' Reads, deletes and inserts rows of the T_ShzShinkokushoKani%NENDO% table, keyed by the JimushoID
''' and NaibuID pair, and passes all SQL text and parameters to the inherited ExecSelect, ExecDelete
''' and ExecInsert helpers. Each public method builds its statement with the %NENDO% token left in
''' place, fills a DacBase.ParameterCollection, and picks a helper overload by whether a connection
''' was passed, forwarding the transaction and DataVersion unchanged. SelectInfo hands
''' GetShzShinkokushoKani to the helper as a DataSet factory. That factory's table name,
''' T_ShzShinkokushoKani, is the same table the DataSet-based DeleteInfo and InsertInfo iterate, so
''' a DataSet shaped that way can move from one call into the others. The class keeps no state
''' between calls, so call order matters only through the rows already stored in the database.
''' </summary>
<ClassVersion("1.2.0")>
Public Class ShzShinkokushoKaniDac
    Inherits DacBase
    Implements ShzDacInterface

    ''' <summary>
    ''' データセットタイプを取得します。
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            ' 型付Dataset Id
            Return "ShzShinkokushoKaniData"
        End Get
    End Property


    ''' <summary>
    ''' データセットを取得します
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">0:通常データ 1:更正データ</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo( _
                    ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    Optional ByVal con As SqlConnection = Nothing, _
                    Optional ByVal trans As SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0 _
                ) As DataSet Implements ShzDacInterface.SelectInfo

        Try

            ' Parameters get their values as they are added, because this query needs only the two
            ' key values and runs once.
            Dim cmd As DacBase.ParameterCollection = New DacBase.ParameterCollection

            'sql生成
            Dim sql As New Text.StringBuilder

            ' The column list is spelled out, so columns come back in this fixed order. Adding a
            ' column to the table means adding it here, to both lists in InsertInfo, to its
            ' cmd.Add and to its row assignment there.
            sql.Append("SELECT ")
            sql.Append("	JimushoID, ")
            sql.Append("	NaibuID, ")
            sql.Append("	ShinkokushoSofuKbn, ")
            sql.Append("	Shokan, ")
            sql.Append("	Yohi, ")
            sql.Append("	ZeimuShochoName, ")
            sql.Append("	ZeimuShochoNameKbn, ")
            sql.Append("	NozeichiAddressInyoMotoKbn, ")
            sql.Append("	NozeichiAddress1, ")
            sql.Append("	NozeichiAddress2, ")
            sql.Append("	NozeichiAddressKbn, ")
            sql.Append("	NozeichiTel, ")
            sql.Append("	NozeichiTelKbn, ")
            sql.Append("	YagoFurigana, ")
            sql.Append("	YagoFuriganaKbn, ")
            sql.Append("	Yago	, ")
            sql.Append("	YagoKbn	, ")
            sql.Append("	DaihyoshaFurigana, ")
            sql.Append("	DaihyoshaFuriganaKbn, ")
            sql.Append("	DaihyoshaName, ")
            sql.Append("	DaihyoshaNameKbn, ")
            sql.Append("	KeiriTantoshaName, ")
            sql.Append("	KeiriTantoshaNameKbn, ")
            sql.Append("	FromKazeiKikan, ")
            sql.Append("	ToKazeiKikan, ")
            sql.Append("	ShinkokushoKbn, ")
            sql.Append("	FromChukanShinkokuKikan, ")
            sql.Append("	ToChukanShinkokuKikan, ")
            ' Only KaniKingaku1 to 5 and KaniKingaku15 have a paired Kbn column; the others have
            ' none, and InsertInfo follows exactly the same pattern.
            sql.Append("	KaniKingaku1, ")
            sql.Append("	KaniKingaku1Kbn, ")
            sql.Append("	KaniKingaku2, ")
            sql.Append("	KaniKingaku2Kbn, ")
            sql.Append("	KaniKingaku3, ")
            sql.Append("	KaniKingaku3Kbn, ")
            sql.Append("	KaniKingaku4, ")
            sql.Append("	KaniKingaku4Kbn, ")
            sql.Append("	KaniKingaku5, ")
            sql.Append("	KaniKingaku5Kbn, ")
            sql.Append("	KaniKingaku6, ")
            sql.Append("	KaniKingaku7, ")
            sql.Append("	KaniKingaku8, ")
            sql.Append("	KaniKingaku9, ")
            sql.Append("	KaniKingaku10, ")
            sql.Append("	KaniKingaku11, ")
            sql.Append("	KaniKingaku12, ")
            sql.Append("	KaniKingaku13, ")
            sql.Append("	KaniKingaku14, ")
            sql.Append("	KaniKingaku15, ")
            sql.Append("	KaniKingaku15Kbn, ")
            sql.Append("	KaniKingaku16, ")
            sql.Append("	KaniKingaku17, ")
            sql.Append("	KaniKingaku18, ")
            sql.Append("	KaniKingaku19, ")
            sql.Append("	KaniKingaku20, ")
            sql.Append("	KaniKingaku21, ")
            sql.Append("	KaniKingaku22, ")
            sql.Append("	KaniKingaku23, ")
            sql.Append("	KaniKingaku24, ")
            sql.Append("	KaniKingaku25, ")
            sql.Append("	KaniKingaku26, ")
            ' The Yuko and Muko columns come in pairs and InsertInfo writes them back pairwise;
            ' nothing in this class checks that the two members of a pair agree.
            sql.Append("	KappuKijunYuko, ")
            sql.Append("	KappuKijunMuko, ")
            sql.Append("	NobebaraiKijunYuko, ")
            sql.Append("	NobebaraiKijunMuko, ")
            sql.Append("	KojiShinkoKijunYuko, ")
            sql.Append("	KojiShinkoKijunMuko, ")
            sql.Append("	GenkinShugiYuko, ")
            sql.Append("	GenkinShugiMuko, ")
            sql.Append("	TokureiYuko, ")
            sql.Append("	TokureiMuko, ")
            ' Each of the five KazeiUriage groups carries an amount, a rate and a RateKbn column,
            ' and InsertInfo writes them back in the same triplet order.
            sql.Append("	KazeiUriage1Kingaku, ")
            sql.Append("	KazeiUriage1Rate, ")
            sql.Append("	KazeiUriage1RateKbn, ")
            sql.Append("	KazeiUriage2Kingaku, ")
            sql.Append("	KazeiUriage2Rate, ")
            sql.Append("	KazeiUriage2RateKbn, ")
            sql.Append("	KazeiUriage3Kingaku, ")
            sql.Append("	KazeiUriage3Rate, ")
            sql.Append("	KazeiUriage3RateKbn, ")
            sql.Append("	KazeiUriage4Kingaku, ")
            sql.Append("	KazeiUriage4Rate, ")
            sql.Append("	KazeiUriage4RateKbn, ")
            sql.Append("	KazeiUriage5Kingaku, ")
            sql.Append("	KazeiUriage5Rate, ")
            sql.Append("	KazeiUriage5RateKbn, ")
            sql.Append("	KazeiUriagekei, ")
            sql.Append("	KazeiUriagekeiKbn, ")
            sql.Append("	TokureitekiyoYuko, ")
            sql.Append("	TokureitekiyoMuko, ")
            sql.Append("	KazeiHyojun4PKingaku, ")
            sql.Append("	KazeiHyojun3PKingaku, ")
            sql.Append("	KazeiHyojunBlankName, ")
            sql.Append("	KazeiHyojunBlankKingaku, ")
            sql.Append("	Shohizei4PKingaku, ")
            sql.Append("	Shohizei3PKingaku, ")
            sql.Append("	ShohizeiBlankName, ")
            sql.Append("	ShohizeiBlankKingaku, ")
            sql.Append("	BankName, ")
            sql.Append("	BankKbn, ")
            sql.Append("	ShitenName, ")
            sql.Append("	ShitenNameKbn, ")
            sql.Append("	ShitenKbn, ")
            sql.Append("	YokinName, ")
            sql.Append("	KozaBango, ")
            sql.Append("	KozaBangoKbn, ")
            sql.Append("	YubinkyokuName, ")
            sql.Append("	YokinNo1, ")
            sql.Append("	YokinNo2, ")
            sql.Append("	RangaiUpper1, ")
            sql.Append("	RangaiUpper2, ")
            sql.Append("	RangaiLower1, ")
            sql.Append("	RangaiLower2, ")
            ' RowVersion is read here but never written by InsertInfo, so the value a new row
            ' holds in it is decided by the table definition, not by the DataSet.
            sql.Append("	RowVersion, ")
            sql.Append("	LastUpdateUserID, ")
            ' LastUpdateTime is read here, but on insert it is set by the server's getdate() and
            ' never taken from the row.
            sql.Append("	LastUpdateTime ")
            ' %NENDO% is not replaced in this class; the text goes to the base-class helper with
            ' the token intact, together with DataVersion. All four statements here use the same
            ' token, so they address the same table name.
            sql.Append(" FROM T_ShzShinkokushoKani%NENDO% ")
            ' Both key columns are filtered, so the result holds only rows for one JimushoID and
            ' NaibuID pair; if none match, no rows are read.
            sql.Append(" WHERE JimushoID = @JimushoID ")
            sql.Append(" AND   NaibuID   = @NaibuID ")

            Dim strSql As String = sql.ToString

            'パラメータ設定
            cmd.Add("@JimushoID", JimushoID)
            ' These names must match the @JimushoID and @NaibuID markers in the WHERE clause
            ' exactly, or a marker has no value to bind.
            cmd.Add("@NaibuID", NaibuID)

            ' When con is Nothing, the overload that takes no connection or transaction is used,
            ' so a trans passed without a con is ignored.
            If con Is Nothing Then
                ' GetShzShinkokushoKani is passed as a delegate, not called here. Assigning the
                ' helper's result to the function name makes it the return value.
                SelectInfo = ExecSelect(strSql, cmd, AddressOf GetShzShinkokushoKani, DataVersion)
            Else
                ' With a connection, trans is forwarded as given and may be Nothing, so a caller
                ' can read on an open connection outside any transaction.
                SelectInfo = ExecSelect(con, trans, strSql, cmd, AddressOf GetShzShinkokushoKani, DataVersion)
            End If

        Catch ex As Exception
            ' Every Catch in this class rethrows the caught exception, so failures from SQL
            ' building, parameter setup or the helper reach the caller with the same type. Nothing
            ' is rolled back or closed here.
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' データを削除します
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">0:通常データ 1:更正データ</param>
    ''' <returns>0:失敗 0以外:成功</returns>
    Public Function DeleteInfo( _
                    ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    Optional ByVal con As SqlConnection = Nothing, _
                    Optional ByVal trans As SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0 _
                ) As Integer Implements ShzDacInterface.DeleteInfo

        Try

            ' Uses the same two-key parameter set as SelectInfo. The DELETE removes every row
            ' matching the pair, and the helper's result is returned as is.
            Dim cmd As DacBase.ParameterCollection = New DacBase.ParameterCollection

            'sql生成
            Dim sql As String = ""


            ' This WHERE clause is the same key filter SelectInfo uses, so both methods act on the
            ' same JimushoID and NaibuID pair.
            sql &= "DELETE FROM T_ShzShinkokushoKani%NENDO% "
            sql &= "WHERE JimushoID = @JimushoID "
            sql &= "AND   NaibuID   = @NaibuID "

            'パラメータ設定
            cmd.Add("@JimushoID", JimushoID)
            cmd.Add("@NaibuID", NaibuID)

            ' As in SelectInfo, a missing con routes to the overload without connection and
            ' transaction, leaving trans unused.
            If con Is Nothing Then
                ' sql is already a String, so ToString returns the same text unchanged.
                DeleteInfo = ExecDelete(sql.ToString, cmd, DataVersion)
            Else
                DeleteInfo = ExecDelete(con, trans, sql.ToString, cmd, DataVersion)
            End If

        Catch ex As Exception
            ' Rethrown to the caller, as in SelectInfo.
            Throw ex
        End Try

    End Function


    ''' <summary>
    ''' データセットの行に対応するデータを削除します
    ''' </summary>
    ''' <param name="ds">対象データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">0:通常データ 1:更正データ</param>
    ''' <returns>0:失敗 0以外:成功</returns>
    Public Function DeleteInfo( _
                    ByVal ds As DataSet, _
                    Optional ByVal con As SqlConnection = Nothing, _
                    Optional ByVal trans As SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0 _
                ) As Integer Implements ShzDacInterface.DeleteInfo

        ' This overload takes the keys from each DataSet row instead of from arguments, and issues
        ' one DELETE per row.
        Dim cmd As DacBase.ParameterCollection = New DacBase.ParameterCollection
        Try

            Dim sql As String = ""

            ' The statement text is built once and reused unchanged for every row; only the
            ' parameter values change between executions.
            sql &= "DELETE FROM T_ShzShinkokushoKani%NENDO% "
            sql &= "WHERE JimushoID = @JimushoID "
            sql &= "AND   NaibuID   = @NaibuID "

            'パラメータ設定
            cmd.Add("@JimushoID")
            ' Both parameters are added without values. Each loop pass overwrites their Value, so
            ' the same parameter objects serve every row.
            cmd.Add("@NaibuID")

            ' Cnt adds up the helper results. For example, two rows whose deletes each return 1
            ' give 2, and an empty table skips the loop and returns 0.
            Dim Cnt As Integer = 0

            ' The table is looked up by name. If ds has no table called T_ShzShinkokushoKani, the
            ' lookup yields Nothing and reading Rows raises a NullReferenceException, which the
            ' Catch rethrows. A DataSet made by GetShzShinkokushoKani carries this name.
            For Each dr As DataRow In ds.Tables("T_ShzShinkokushoKani").Rows

                ' Values are copied from the row as stored, so a DBNull key is passed on as
                ' DBNull. A row without a JimushoID or NaibuID column makes the DataRow indexer
                ' throw.
                cmd("@JimushoID").Value = dr("JimushoID")
                cmd("@NaibuID").Value = dr("NaibuID")

                ' The connection choice is checked on every row, but con does not change during
                ' the loop, so all rows go through the same overload.
                If con Is Nothing Then
                    Cnt += ExecDelete(sql, cmd, DataVersion)
                Else
                    ' Passing con and trans lets the caller make all per-row deletes part of one
                    ' transaction. If a later row fails, earlier deletes stay applied unless the
                    ' caller rolls back, because no rollback happens here.
                    Cnt += ExecDelete(con, trans, sql, cmd, DataVersion)
                End If

            Next

            ' Reaching this line means every row was processed; the sum becomes the return value.
            DeleteInfo = Cnt

        Catch ex As Exception
            ' A failure on any row stops the loop and is rethrown, and the count of rows already
            ' deleted is not returned.
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' データセットの内容を登録します
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">0:通常データ 1:更正データ</param>
    ''' <returns>0:失敗 0以外:成功</returns>
    Public Function InsertInfo( _
                ByVal JimushoID As String, _
                ByVal NaibuID As Integer, _
                ByVal ds As DataSet, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal DataVersion As Integer = 0 _
            ) As Integer Implements ShzDacInterface.InsertInfo

        Try

            ' Inserts one database row for each row of the DataSet table. The two key columns come
            ' from the JimushoID and NaibuID arguments, not from the rows.
            Dim cmd As DacBase.ParameterCollection = New DacBase.ParameterCollection

            'sql生成
            Dim Sql As New Text.StringBuilder

            ' The column list and the VALUES list pair up by position. A column added to one must
            ' be added at the same place in the other, along with its cmd.Add and its row
            ' assignment below.
            With Sql

                .Append("INSERT INTO T_ShzShinkokushoKani%NENDO% ")
                .Append("( ")
                .Append("	JimushoID, ")
                .Append("	NaibuID, ")
                .Append("	ShinkokushoSofuKbn, ")
                .Append("	Shokan, ")
                .Append("	Yohi, ")
                .Append("	ZeimuShochoName, ")
                .Append("	ZeimuShochoNameKbn, ")
                ' Sql.Append is the same builder as the With target, so this text still lands in
                ' order.
                Sql.Append("	NozeichiAddressInyoMotoKbn, ")
                .Append("	NozeichiAddress1, ")
                .Append("	NozeichiAddress2, ")
                .Append("	NozeichiAddressKbn, ")
                .Append("	NozeichiTel, ")
                Sql.Append("	NozeichiTelKbn, ")
                .Append("	YagoFurigana, ")
                .Append("	YagoFuriganaKbn, ")
                .Append("	Yago, ")
                .Append("	YagoKbn, ")
                .Append("	DaihyoshaFurigana, ")
                .Append("	DaihyoshaFuriganaKbn, ")
                .Append("	DaihyoshaName, ")
                .Append("	DaihyoshaNameKbn, ")
                .Append("	KeiriTantoshaName, ")
                .Append("	KeiriTantoshaNameKbn, ")
                .Append("	FromKazeiKikan, ")
                .Append("	ToKazeiKikan, ")
                .Append("	ShinkokushoKbn, ")
                .Append("	FromChukanShinkokuKikan, ")
                .Append("	ToChukanShinkokuKikan, ")
                .Append("	KaniKingaku1, ")
                .Append("	KaniKingaku1Kbn, ")
                .Append("	KaniKingaku2, ")
                .Append("	KaniKingaku2Kbn, ")
                .Append("	KaniKingaku3, ")
                .Append("	KaniKingaku3Kbn, ")
                .Append("	KaniKingaku4, ")
                .Append("	KaniKingaku4Kbn, ")
                .Append("	KaniKingaku5, ")
                .Append("	KaniKingaku5Kbn, ")
                .Append("	KaniKingaku6, ")
                .Append("	KaniKingaku7, ")
                .Append("	KaniKingaku8, ")
                .Append("	KaniKingaku9, ")
                .Append("	KaniKingaku10, ")
                .Append("	KaniKingaku11, ")
                .Append("	KaniKingaku12, ")
                .Append("	KaniKingaku13, ")
                .Append("	KaniKingaku14, ")
                .Append("	KaniKingaku15, ")
                .Append("	KaniKingaku15Kbn, ")
                .Append("	KaniKingaku16, ")
                .Append("	KaniKingaku17, ")
                .Append("	KaniKingaku18, ")
                .Append("	KaniKingaku19, ")
                .Append("	KaniKingaku20, ")
                .Append("	KaniKingaku21, ")
                .Append("	KaniKingaku22, ")
                .Append("	KaniKingaku23, ")
                .Append("	KaniKingaku24, ")
                .Append("	KaniKingaku25, ")
                .Append("	KaniKingaku26, ")
                .Append("	KappuKijunYuko, ")
                .Append("	KappuKijunMuko, ")
                .Append("	NobebaraiKijunYuko, ")
                .Append("	NobebaraiKijunMuko, ")
                .Append("	KojiShinkoKijunYuko, ")
                .Append("	KojiShinkoKijunMuko, ")
                .Append("	GenkinShugiYuko, ")
                .Append("	GenkinShugiMuko, ")
                .Append("	TokureiYuko, ")
                .Append("	TokureiMuko, ")
                .Append("	KazeiUriage1Kingaku, ")
                .Append("	KazeiUriage1Rate, ")
                .Append("	KazeiUriage1RateKbn, ")
                .Append("	KazeiUriage2Kingaku, ")
                .Append("	KazeiUriage2Rate, ")
                .Append("	KazeiUriage2RateKbn, ")
                .Append("	KazeiUriage3Kingaku, ")
                .Append("	KazeiUriage3Rate, ")
                .Append("	KazeiUriage3RateKbn, ")
                .Append("	KazeiUriage4Kingaku, ")
                .Append("	KazeiUriage4Rate, ")
                .Append("	KazeiUriage4RateKbn, ")
                .Append("	KazeiUriage5Kingaku, ")
                .Append("	KazeiUriage5Rate, ")
                .Append("	KazeiUriage5RateKbn, ")
                .Append("	KazeiUriagekei, ")
                .Append("	KazeiUriagekeiKbn, ")
                .Append("	TokureitekiyoYuko, ")
                .Append("	TokureitekiyoMuko, ")
                .Append("	KazeiHyojun4PKingaku, ")
                .Append("	KazeiHyojun3PKingaku, ")
                .Append("	KazeiHyojunBlankName, ")
                .Append("	KazeiHyojunBlankKingaku, ")
                .Append("	Shohizei4PKingaku, ")
                .Append("	Shohizei3PKingaku, ")
                .Append("	ShohizeiBlankName, ")
                .Append("	ShohizeiBlankKingaku, ")
                .Append("	BankName, ")
                .Append("	BankKbn, ")
                .Append("	ShitenName, ")
                .Append("	ShitenNameKbn, ")
                .Append("	ShitenKbn, ")
                .Append("	YokinName, ")
                .Append("	KozaBango, ")
                .Append("	KozaBangoKbn, ")
                .Append("	YubinkyokuName, ")
                .Append("	YokinNo1, ")
                .Append("	YokinNo2, ")
                .Append("	RangaiUpper1, ")
                .Append("	RangaiUpper2, ")
                .Append("	RangaiLower1, ")
                .Append("	RangaiLower2, ")
                ' RowVersion from SelectInfo's list is absent here. LastUpdateTime pairs with
                ' getdate() in the VALUES list, so that list has one entry that is not a
                ' parameter.
                .Append("	LastUpdateUserID, ")
                .Append("	LastUpdateTime ")
                .Append(")VALUES( ")
                ' @JimushoID and @NaibuID are filled from the method arguments inside the loop,
                ' not from the row.
                .Append("	@JimushoID, ")
                .Append("	@NaibuID, ")
                .Append("	@ShinkokushoSofuKbn, ")
                .Append("	@Shokan, ")
                .Append("	@Yohi, ")
                .Append("	@ZeimuShochoName, ")
                .Append("	@ZeimuShochoNameKbn, ")
                .Append("	@NozeichiAddressInyoMotoKbn, ")
                .Append("	@NozeichiAddress1, ")
                .Append("	@NozeichiAddress2, ")
                .Append("	@NozeichiAddressKbn, ")
                .Append("	@NozeichiTel, ")
                .Append("	@NozeichiTelKbn, ")
                .Append("	@YagoFurigana, ")
                .Append("	@YagoFuriganaKbn, ")
                .Append("	@Yago, ")
                .Append("	@YagoKbn, ")
                .Append("	@DaihyoshaFurigana, ")
                .Append("	@DaihyoshaFuriganaKbn, ")
                .Append("	@DaihyoshaName, ")
                .Append("	@DaihyoshaNameKbn, ")
                .Append("	@KeiriTantoshaName, ")
                .Append("	@KeiriTantoshaNameKbn, ")
                .Append("	@FromKazeiKikan, ")
                .Append("	@ToKazeiKikan, ")
                .Append("	@ShinkokushoKbn, ")
                .Append("	@FromChukanShinkokuKikan, ")
                .Append("	@ToChukanShinkokuKikan, ")
                .Append("	@KaniKingaku1, ")
                .Append("	@KaniKingaku1Kbn, ")
                .Append("	@KaniKingaku2, ")
                .Append("	@KaniKingaku2Kbn, ")
                .Append("	@KaniKingaku3, ")
                .Append("	@KaniKingaku3Kbn, ")
                .Append("	@KaniKingaku4, ")
                .Append("	@KaniKingaku4Kbn, ")
                .Append("	@KaniKingaku5, ")
                .Append("	@KaniKingaku5Kbn, ")
                .Append("	@KaniKingaku6, ")
                .Append("	@KaniKingaku7, ")
                .Append("	@KaniKingaku8, ")
                .Append("	@KaniKingaku9, ")
                .Append("	@KaniKingaku10, ")
                .Append("	@KaniKingaku11, ")
                .Append("	@KaniKingaku12, ")
                .Append("	@KaniKingaku13, ")
                .Append("	@KaniKingaku14, ")
                .Append("	@KaniKingaku15, ")
                .Append("	@KaniKingaku15Kbn, ")
                .Append("	@KaniKingaku16, ")
                .Append("	@KaniKingaku17, ")
                .Append("	@KaniKingaku18, ")
                .Append("	@KaniKingaku19, ")
                .Append("	@KaniKingaku20, ")
                .Append("	@KaniKingaku21, ")
                .Append("	@KaniKingaku22, ")
                .Append("	@KaniKingaku23, ")
                .Append("	@KaniKingaku24, ")
                .Append("	@KaniKingaku25, ")
                .Append("	@KaniKingaku26, ")
                .Append("	@KappuKijunYuko, ")
                .Append("	@KappuKijunMuko, ")
                .Append("	@NobebaraiKijunYuko, ")
                .Append("	@NobebaraiKijunMuko, ")
                .Append("	@KojiShinkoKijunYuko, ")
                .Append("	@KojiShinkoKijunMuko, ")
                .Append("	@GenkinShugiYuko, ")
                .Append("	@GenkinShugiMuko, ")
                .Append("	@TokureiYuko, ")
                .Append("	@TokureiMuko, ")
                .Append("	@KazeiUriage1Kingaku, ")
                .Append("	@KazeiUriage1Rate, ")
                .Append("	@KazeiUriage1RateKbn, ")
                .Append("	@KazeiUriage2Kingaku, ")
                .Append("	@KazeiUriage2Rate, ")
                .Append("	@KazeiUriage2RateKbn, ")
                .Append("	@KazeiUriage3Kingaku, ")
                .Append("	@KazeiUriage3Rate, ")
                .Append("	@KazeiUriage3RateKbn, ")
                .Append("	@KazeiUriage4Kingaku, ")
                .Append("	@KazeiUriage4Rate, ")
                .Append("	@KazeiUriage4RateKbn, ")
                .Append("	@KazeiUriage5Kingaku, ")
                .Append("	@KazeiUriage5Rate, ")
                .Append("	@KazeiUriage5RateKbn, ")
                .Append("	@KazeiUriagekei, ")
                .Append("	@KazeiUriagekeiKbn, ")
                .Append("	@TokureitekiyoYuko, ")
                .Append("	@TokureitekiyoMuko, ")
                .Append("	@KazeiHyojun4PKingaku, ")
                .Append("	@KazeiHyojun3PKingaku, ")
                .Append("	@KazeiHyojunBlankName, ")
                .Append("	@KazeiHyojunBlankKingaku, ")
                .Append("	@Shohizei4PKingaku, ")
                .Append("	@Shohizei3PKingaku, ")
                .Append("	@ShohizeiBlankName, ")
                .Append("	@ShohizeiBlankKingaku, ")
                .Append("	@BankName, ")
                .Append("	@BankKbn, ")
                .Append("	@ShitenName, ")
                .Append("	@ShitenNameKbn, ")
                .Append("	@ShitenKbn, ")
                .Append("	@YokinName, ")
                .Append("	@KozaBango, ")
                .Append("	@KozaBangoKbn, ")
                .Append("	@YubinkyokuName, ")
                .Append("	@YokinNo1, ")
                .Append("	@YokinNo2, ")
                .Append("	@RangaiUpper1, ")
                .Append("	@RangaiUpper2, ")
                .Append("	@RangaiLower1, ")
                .Append("	@RangaiLower2, ")
                .Append("	@LastUpdateUserID, ")
                ' getdate() is evaluated by the server for each insert statement, so rows inserted
                ' in one call can carry slightly different times.
                .Append("	getdate() ")
                .Append(") ")

            End With

            ' The text is built once and reused for every row in the loop.
            Dim strSql As String = Sql.ToString

            'パラメータ設定
            cmd.Add("@JimushoID")
            ' These parameters are added without values, and the loop overwrites each Value per
            ' row. Each name must also appear as a marker in the VALUES list above.
            cmd.Add("@NaibuID")
            cmd.Add("@ShinkokushoSofuKbn")
            cmd.Add("@Shokan")
            cmd.Add("@Yohi")
            cmd.Add("@ZeimuShochoName")
            cmd.Add("@ZeimuShochoNameKbn")
            cmd.Add("@NozeichiAddressInyoMotoKbn")
            cmd.Add("@NozeichiAddress1")
            cmd.Add("@NozeichiAddress2")
            cmd.Add("@NozeichiAddressKbn")
            cmd.Add("@NozeichiTel")
            cmd.Add("@NozeichiTelKbn")
            cmd.Add("@YagoFurigana")
            cmd.Add("@YagoFuriganaKbn")
            cmd.Add("@Yago")
            cmd.Add("@YagoKbn")
            cmd.Add("@DaihyoshaFurigana")
            cmd.Add("@DaihyoshaFuriganaKbn")
            cmd.Add("@DaihyoshaName")
            cmd.Add("@DaihyoshaNameKbn")
            cmd.Add("@KeiriTantoshaName")
            cmd.Add("@KeiriTantoshaNameKbn")
            cmd.Add("@FromKazeiKikan")
            cmd.Add("@ToKazeiKikan")
            cmd.Add("@ShinkokushoKbn")
            cmd.Add("@FromChukanShinkokuKikan")
            cmd.Add("@ToChukanShinkokuKikan")
            cmd.Add("@KaniKingaku1")
            cmd.Add("@KaniKingaku1Kbn")
            cmd.Add("@KaniKingaku2")
            cmd.Add("@KaniKingaku2Kbn")
            cmd.Add("@KaniKingaku3")
            cmd.Add("@KaniKingaku3Kbn")
            cmd.Add("@KaniKingaku4")
            cmd.Add("@KaniKingaku4Kbn")
            cmd.Add("@KaniKingaku5")
            cmd.Add("@KaniKingaku5Kbn")
            cmd.Add("@KaniKingaku6")
            cmd.Add("@KaniKingaku7")
            cmd.Add("@KaniKingaku8")
            cmd.Add("@KaniKingaku9")
            cmd.Add("@KaniKingaku10")
            cmd.Add("@KaniKingaku11")
            cmd.Add("@KaniKingaku12")
            cmd.Add("@KaniKingaku13")
            cmd.Add("@KaniKingaku14")
            cmd.Add("@KaniKingaku15")
            cmd.Add("@KaniKingaku15Kbn")
            cmd.Add("@KaniKingaku16")
            cmd.Add("@KaniKingaku17")
            cmd.Add("@KaniKingaku18")
            cmd.Add("@KaniKingaku19")
            cmd.Add("@KaniKingaku20")
            cmd.Add("@KaniKingaku21")
            cmd.Add("@KaniKingaku22")
            cmd.Add("@KaniKingaku23")
            cmd.Add("@KaniKingaku24")
            cmd.Add("@KaniKingaku25")
            cmd.Add("@KaniKingaku26")
            cmd.Add("@KappuKijunYuko")
            cmd.Add("@KappuKijunMuko")
            cmd.Add("@NobebaraiKijunYuko")
            cmd.Add("@NobebaraiKijunMuko")
            cmd.Add("@KojiShinkoKijunYuko")
            cmd.Add("@KojiShinkoKijunMuko")
            cmd.Add("@GenkinShugiYuko")
            cmd.Add("@GenkinShugiMuko")
            cmd.Add("@TokureiYuko")
            cmd.Add("@TokureiMuko")
            cmd.Add("@KazeiUriage1Kingaku")
            cmd.Add("@KazeiUriage1Rate")
            cmd.Add("@KazeiUriage1RateKbn")
            cmd.Add("@KazeiUriage2Kingaku")
            cmd.Add("@KazeiUriage2Rate")
            cmd.Add("@KazeiUriage2RateKbn")
            cmd.Add("@KazeiUriage3Kingaku")
            cmd.Add("@KazeiUriage3Rate")
            cmd.Add("@KazeiUriage3RateKbn")
            cmd.Add("@KazeiUriage4Kingaku")
            cmd.Add("@KazeiUriage4Rate")
            cmd.Add("@KazeiUriage4RateKbn")
            cmd.Add("@KazeiUriage5Kingaku")
            cmd.Add("@KazeiUriage5Rate")
            cmd.Add("@KazeiUriage5RateKbn")
            cmd.Add("@KazeiUriagekei")
            cmd.Add("@KazeiUriagekeiKbn")
            cmd.Add("@TokureitekiyoYuko")
            cmd.Add("@TokureitekiyoMuko")
            cmd.Add("@KazeiHyojun4PKingaku")
            cmd.Add("@KazeiHyojun3PKingaku")
            cmd.Add("@KazeiHyojunBlankName")
            cmd.Add("@KazeiHyojunBlankKingaku")
            cmd.Add("@Shohizei4PKingaku")
            cmd.Add("@Shohizei3PKingaku")
            cmd.Add("@ShohizeiBlankName")
            cmd.Add("@ShohizeiBlankKingaku")
            cmd.Add("@BankName")
            cmd.Add("@BankKbn")
            cmd.Add("@ShitenName")
            cmd.Add("@ShitenNameKbn")
            cmd.Add("@ShitenKbn")
            cmd.Add("@YokinName")
            cmd.Add("@KozaBango")
            cmd.Add("@KozaBangoKbn")
            cmd.Add("@YubinkyokuName")
            cmd.Add("@YokinNo1")
            cmd.Add("@YokinNo2")
            cmd.Add("@RangaiUpper1")
            cmd.Add("@RangaiUpper2")
            cmd.Add("@RangaiLower1")
            cmd.Add("@RangaiLower2")
            cmd.Add("@LastUpdateUserID")

            ' Cnt adds up the helper results. For example, three rows each inserted with result 1
            ' return 3, and an empty table returns 0 without any helper call.
            Dim Cnt As Integer = 0

            ' As in the DataSet overload of DeleteInfo, a missing table makes this lookup yield
            ' Nothing, and reading Rows then raises a NullReferenceException.
            For Each dr As DataRow In ds.Tables("T_ShzShinkokushoKani").Rows

                ' Every row gets the same key pair from the arguments, and the row's own JimushoID
                ' and NaibuID columns are never read. So a DataSet holding rows read for one key,
                ' passed here with a different key, writes those values under the new key.
                cmd("@JimushoID").Value = JimushoID
                cmd("@NaibuID").Value = NaibuID
                ' Each value is copied from the row column of the same name, and DBNull is passed
                ' on as DBNull. A column missing from the DataSet table makes the DataRow indexer
                ' throw, so the table must carry every column read here.
                cmd("@ShinkokushoSofuKbn").Value = dr("ShinkokushoSofuKbn")
                cmd("@Shokan").Value = dr("Shokan")
                cmd("@Yohi").Value = dr("Yohi")
                cmd("@ZeimuShochoName").Value = dr("ZeimuShochoName")
                cmd("@ZeimuShochoNameKbn").Value = dr("ZeimuShochoNameKbn")
                cmd("@NozeichiAddressInyoMotoKbn").Value = dr("NozeichiAddressInyoMotoKbn")
                cmd("@NozeichiAddress1").Value = dr("NozeichiAddress1")
                cmd("@NozeichiAddress2").Value = dr("NozeichiAddress2")
                cmd("@NozeichiAddressKbn").Value = dr("NozeichiAddressKbn")
                cmd("@NozeichiTel").Value = dr("NozeichiTel")
                cmd("@NozeichiTelKbn").Value = dr("NozeichiTelKbn")
                cmd("@YagoFurigana").Value = dr("YagoFurigana")
                cmd("@YagoFuriganaKbn").Value = dr("YagoFuriganaKbn")
                cmd("@Yago").Value = dr("Yago")
                cmd("@YagoKbn").Value = dr("YagoKbn")
                cmd("@DaihyoshaFurigana").Value = dr("DaihyoshaFurigana")
                cmd("@DaihyoshaFuriganaKbn").Value = dr("DaihyoshaFuriganaKbn")
                cmd("@DaihyoshaName").Value = dr("DaihyoshaName")
                cmd("@DaihyoshaNameKbn").Value = dr("DaihyoshaNameKbn")
                cmd("@KeiriTantoshaName").Value = dr("KeiriTantoshaName")
                cmd("@KeiriTantoshaNameKbn").Value = dr("KeiriTantoshaNameKbn")
                cmd("@FromKazeiKikan").Value = dr("FromKazeiKikan")
                cmd("@ToKazeiKikan").Value = dr("ToKazeiKikan")
                cmd("@ShinkokushoKbn").Value = dr("ShinkokushoKbn")
                cmd("@FromChukanShinkokuKikan").Value = dr("FromChukanShinkokuKikan")
                cmd("@ToChukanShinkokuKikan").Value = dr("ToChukanShinkokuKikan")
                cmd("@KaniKingaku1").Value = dr("KaniKingaku1")
                cmd("@KaniKingaku1Kbn").Value = dr("KaniKingaku1Kbn")
                cmd("@KaniKingaku2").Value = dr("KaniKingaku2")
                cmd("@KaniKingaku2Kbn").Value = dr("KaniKingaku2Kbn")
                cmd("@KaniKingaku3").Value = dr("KaniKingaku3")
                cmd("@KaniKingaku3Kbn").Value = dr("KaniKingaku3Kbn")
                cmd("@KaniKingaku4").Value = dr("KaniKingaku4")
                cmd("@KaniKingaku4Kbn").Value = dr("KaniKingaku4Kbn")
                cmd("@KaniKingaku5").Value = dr("KaniKingaku5")
                cmd("@KaniKingaku5Kbn").Value = dr("KaniKingaku5Kbn")
                cmd("@KaniKingaku6").Value = dr("KaniKingaku6")
                cmd("@KaniKingaku7").Value = dr("KaniKingaku7")
                cmd("@KaniKingaku8").Value = dr("KaniKingaku8")
                cmd("@KaniKingaku9").Value = dr("KaniKingaku9")
                cmd("@KaniKingaku10").Value = dr("KaniKingaku10")
                cmd("@KaniKingaku11").Value = dr("KaniKingaku11")
                cmd("@KaniKingaku12").Value = dr("KaniKingaku12")
                cmd("@KaniKingaku13").Value = dr("KaniKingaku13")
                cmd("@KaniKingaku14").Value = dr("KaniKingaku14")
                cmd("@KaniKingaku15").Value = dr("KaniKingaku15")
                cmd("@KaniKingaku15Kbn").Value = dr("KaniKingaku15Kbn")
                cmd("@KaniKingaku16").Value = dr("KaniKingaku16")
                cmd("@KaniKingaku17").Value = dr("KaniKingaku17")
                cmd("@KaniKingaku18").Value = dr("KaniKingaku18")
                cmd("@KaniKingaku19").Value = dr("KaniKingaku19")
                cmd("@KaniKingaku20").Value = dr("KaniKingaku20")
                cmd("@KaniKingaku21").Value = dr("KaniKingaku21")
                cmd("@KaniKingaku22").Value = dr("KaniKingaku22")
                cmd("@KaniKingaku23").Value = dr("KaniKingaku23")
                cmd("@KaniKingaku24").Value = dr("KaniKingaku24")
                cmd("@KaniKingaku25").Value = dr("KaniKingaku25")
                cmd("@KaniKingaku26").Value = dr("KaniKingaku26")
                cmd("@KappuKijunYuko").Value = dr("KappuKijunYuko")
                cmd("@KappuKijunMuko").Value = dr("KappuKijunMuko")
                cmd("@NobebaraiKijunYuko").Value = dr("NobebaraiKijunYuko")
                cmd("@NobebaraiKijunMuko").Value = dr("NobebaraiKijunMuko")
                cmd("@KojiShinkoKijunYuko").Value = dr("KojiShinkoKijunYuko")
                cmd("@KojiShinkoKijunMuko").Value = dr("KojiShinkoKijunMuko")
                cmd("@GenkinShugiYuko").Value = dr("GenkinShugiYuko")
                cmd("@GenkinShugiMuko").Value = dr("GenkinShugiMuko")
                cmd("@TokureiYuko").Value = dr("TokureiYuko")
                cmd("@TokureiMuko").Value = dr("TokureiMuko")
                cmd("@KazeiUriage1Kingaku").Value = dr("KazeiUriage1Kingaku")
                cmd("@KazeiUriage1Rate").Value = dr("KazeiUriage1Rate")
                cmd("@KazeiUriage1RateKbn").Value = dr("KazeiUriage1RateKbn")
                cmd("@KazeiUriage2Kingaku").Value = dr("KazeiUriage2Kingaku")
                cmd("@KazeiUriage2Rate").Value = dr("KazeiUriage2Rate")
                cmd("@KazeiUriage2RateKbn").Value = dr("KazeiUriage2RateKbn")
                cmd("@KazeiUriage3Kingaku").Value = dr("KazeiUriage3Kingaku")
                cmd("@KazeiUriage3Rate").Value = dr("KazeiUriage3Rate")
                cmd("@KazeiUriage3RateKbn").Value = dr("KazeiUriage3RateKbn")
                cmd("@KazeiUriage4Kingaku").Value = dr("KazeiUriage4Kingaku")
                cmd("@KazeiUriage4Rate").Value = dr("KazeiUriage4Rate")
                cmd("@KazeiUriage4RateKbn").Value = dr("KazeiUriage4RateKbn")
                cmd("@KazeiUriage5Kingaku").Value = dr("KazeiUriage5Kingaku")
                cmd("@KazeiUriage5Rate").Value = dr("KazeiUriage5Rate")
                cmd("@KazeiUriage5RateKbn").Value = dr("KazeiUriage5RateKbn")
                cmd("@KazeiUriagekei").Value = dr("KazeiUriagekei")
                cmd("@KazeiUriagekeiKbn").Value = dr("KazeiUriagekeiKbn")
                cmd("@TokureitekiyoYuko").Value = dr("TokureitekiyoYuko")
                cmd("@TokureitekiyoMuko").Value = dr("TokureitekiyoMuko")
                cmd("@KazeiHyojun4PKingaku").Value = dr("KazeiHyojun4PKingaku")
                cmd("@KazeiHyojun3PKingaku").Value = dr("KazeiHyojun3PKingaku")
                cmd("@KazeiHyojunBlankName").Value = dr("KazeiHyojunBlankName")
                cmd("@KazeiHyojunBlankKingaku").Value = dr("KazeiHyojunBlankKingaku")
                cmd("@Shohizei4PKingaku").Value = dr("Shohizei4PKingaku")
                cmd("@Shohizei3PKingaku").Value = dr("Shohizei3PKingaku")
                cmd("@ShohizeiBlankName").Value = dr("ShohizeiBlankName")
                cmd("@ShohizeiBlankKingaku").Value = dr("ShohizeiBlankKingaku")
                cmd("@BankName").Value = dr("BankName")
                cmd("@BankKbn").Value = dr("BankKbn")
                cmd("@ShitenName").Value = dr("ShitenName")
                cmd("@ShitenNameKbn").Value = dr("ShitenNameKbn")
                cmd("@ShitenKbn").Value = dr("ShitenKbn")
                cmd("@YokinName").Value = dr("YokinName")
                cmd("@KozaBango").Value = dr("KozaBango")
                cmd("@KozaBangoKbn").Value = dr("KozaBangoKbn")
                cmd("@YubinkyokuName").Value = dr("YubinkyokuName")
                cmd("@YokinNo1").Value = dr("YokinNo1")
                cmd("@YokinNo2").Value = dr("YokinNo2")
                cmd("@RangaiUpper1").Value = dr("RangaiUpper1")
                cmd("@RangaiUpper2").Value = dr("RangaiUpper2")
                cmd("@RangaiLower1").Value = dr("RangaiLower1")
                cmd("@RangaiLower2").Value = dr("RangaiLower2")
                ' LastUpdateUserID is taken from the row, while LastUpdateTime is never read from
                ' it.
                cmd("@LastUpdateUserID").Value = dr("LastUpdateUserID")

                ' When con is Nothing, the overload without connection or transaction is used, so
                ' trans is ignored in that case.
                If con Is Nothing Then
                    Cnt += ExecInsert(strSql, cmd, DataVersion)
                Else
                    ' With a shared con and trans, the caller can make a DeleteInfo followed by an
                    ' InsertInfo for the same key one unit of work. A failure partway through the
                    ' loop leaves earlier inserts applied unless the caller rolls back.
                    Cnt += ExecInsert(con, trans, strSql, cmd, DataVersion)
                End If

            Next

            ' Reaching this line means every row was inserted; the sum becomes the return value.
            InsertInfo = Cnt

        Catch ex As Exception
            ' Rethrown to the caller; rows inserted before the failure are neither counted nor
            ' undone here.
            Throw ex
        End Try

    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    Private Function GetShzShinkokushoKani() As DataSet

        ' SelectInfo hands this function to ExecSelect as a delegate. It returns a DataSet with
        ' one table named T_ShzShinkokushoKani, which has no columns or rows yet.
        Try

            'データセットを生成
            Dim ds As New DataSet
            ' This name must match the table the DataSet-based DeleteInfo and InsertInfo look up;
            ' renaming it here alone would make their lookup yield Nothing.
            ds.Tables.Add("T_ShzShinkokushoKani")

            ' A new DataSet is created on every call, so DataSets from separate calls share no
            ' tables.
            Return ds

        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
