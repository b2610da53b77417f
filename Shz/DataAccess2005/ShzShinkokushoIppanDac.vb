' Reads, deletes and inserts rows of one tax-return table, keyed by the pair JimushoID and
' NaibuID, through the execution helpers inherited from DacBase. Each method builds parameterised
' SQL against the table name T_ShzShinkokushoIppan%NENDO% and passes the %NENDO% token, unchanged,
' to those helpers together with DataVersion. Each method also picks a helper overload by whether
' a connection was supplied, so a caller can run several calls inside one connection and
' transaction. SelectInfo passes GetShzShinkokushoIppan as the factory for the result DataSet.
' That factory names its table T_ShzShinkokushoIppan, which is the same table name that the
' dataset-based DeleteInfo and InsertInfo read their rows from.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>申告書（一般）データ用データアクセスロジック</summary>
<ClassVersion("1.2.0")>
Public Class ShzShinkokushoIppanDac
    Inherits DacBase
    Implements ShzDacInterface

    ''' <summary>
    ''' Returns a fixed identifier through the shared interface. It is a different string from the
    ''' table name T_ShzShinkokushoIppan used inside the datasets, so changing one does not change
    ''' the other.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzShinkokushoIppanData"
        End Get
    End Property

    ''' <summary>
    ''' 申告書（一般）データの取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション(Optional)</param>
    ''' <param name="trans">トランザクション(Optional)</param>
    ''' <param name="DataVersion">データ年度(Optional)</param>
    ''' <returns>取得データセット</returns>
    Public Function SelectInfo(
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet Implements ShzDacInterface.SelectInfo

        ' 受け渡し用パラメータ作成
        Dim InParam As New ParameterCollection

        ' SQL文の作成
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder()

        ' Each fragment ends in a space or a comma followed by a space, so the appended pieces
        ' stay separate tokens once joined. The column list matches the INSERT list in InsertInfo,
        ' except that RowVersion also appears here. RowVersion is read back but never written by
        ' this class.
        sb.Append("SELECT ")
        sb.Append("	JimushoID, ")
        sb.Append("	NaibuID, ")
        sb.Append("	ShinkokushoSofuKbn, ")
        sb.Append("	Shokan, ")
        sb.Append("	Yohi, ")
        sb.Append("	ZeimuShochoName, ")
        sb.Append("	ZeimuShochoNameKbn, ")
        sb.Append("	NozeichiAddressInyoMotoKbn, ")
        sb.Append("	NozeichiAddress1, ")
        sb.Append("	NozeichiAddress2, ")
        sb.Append("	NozeichiAddressKbn, ")
        sb.Append("	NozeichiTel, ")
        sb.Append("	NozeichiTelKbn, ")
        sb.Append("	YagoFurigana, ")
        sb.Append("	YagoFuriganaKbn, ")
        sb.Append("	Yago, ")
        sb.Append("	YagoKbn, ")
        sb.Append("	DaihyoshaFurigana, ")
        sb.Append("	DaihyoshaFuriganaKbn, ")
        sb.Append("	DaihyoshaName, ")
        sb.Append("	DaihyoshaNameKbn, ")
        sb.Append("	KeiriTantoshaName, ")
        sb.Append("	KeiriTantoshaNameKbn, ")
        sb.Append("	FromKazeiKikan, ")
        sb.Append("	ToKazeiKikan, ")
        sb.Append("	ShinkokushoKbn, ")
        sb.Append("	FromChukanShinkokuKikan, ")
        sb.Append("	ToChukanShinkokuKikan, ")
        sb.Append("	IppanKingaku1, ")
        sb.Append("	IppanKingaku1Kbn, ")
        sb.Append("	IppanKingaku2, ")
        sb.Append("	IppanKingaku2Kbn, ")
        sb.Append("	IppanKingaku3, ")
        sb.Append("	IppanKingaku3Kbn, ")
        sb.Append("	IppanKingaku4, ")
        sb.Append("	IppanKingaku4Kbn, ")
        sb.Append("	IppanKingaku5, ")
        sb.Append("	IppanKingaku6, ")
        sb.Append("	IppanKingaku7, ")
        sb.Append("	IppanKingaku8, ")
        sb.Append("	IppanKingaku9, ")
        sb.Append("	IppanKingaku10, ")
        sb.Append("	IppanKingaku11, ")
        sb.Append("	IppanKingaku12, ")
        sb.Append("	IppanKingaku13, ")
        sb.Append("	IppanKingaku14, ")
        sb.Append("	IppanKingaku15, ")
        sb.Append("	IppanKingaku15Kbn, ")
        sb.Append("	IppanKingaku16, ")
        sb.Append("	IppanKingaku16Kbn, ")
        sb.Append("	IppanKingaku17, ")
        sb.Append("	IppanKingaku18, ")
        sb.Append("	IppanKingaku19, ")
        sb.Append("	IppanKingaku20, ")
        sb.Append("	IppanKingaku21, ")
        sb.Append("	IppanKingaku22, ")
        sb.Append("	IppanKingaku23, ")
        sb.Append("	IppanKingaku24, ")
        sb.Append("	IppanKingaku25, ")
        sb.Append("	IppanKingaku26, ")
        sb.Append("	KappuKijunYuko, ")
        sb.Append("	KappuKijunMuko, ")
        sb.Append("	NobebaraiKijunYuko, ")
        sb.Append("	NobebaraiKijunMuko, ")
        sb.Append("	KojiShinkoKijunYuko, ")
        sb.Append("	KojiShinkoKijunMuko, ")
        sb.Append("	GenkinShugiYuko, ")
        sb.Append("	GenkinShugiMuko, ")
        sb.Append("	TokureiYuko, ")
        sb.Append("	TokureiMuko, ")
        sb.Append("	KoujoZeigakuCalc, ")
        sb.Append("	KazeiHyojun4PKingaku, ")
        sb.Append("	KazeiHyojun3PKingaku, ")
        sb.Append("	KazeiHyojunBlankName, ")
        sb.Append("	KazeiHyojunBlankKingaku, ")
        sb.Append("	Shohizei4PKingaku, ")
        sb.Append("	Shohizei3PKingaku, ")
        sb.Append("	ShohizeiBlankName, ")
        sb.Append("	ShohizeiBlankKingaku, ")
        sb.Append("	KijunkikanKazeiuriage, ")
        sb.Append("	BankName, ")
        sb.Append("	BankKbn, ")
        sb.Append("	ShitenName, ")
        sb.Append("	ShitenNameKbn, ")
        sb.Append("	ShitenKbn, ")
        sb.Append("	YokinName, ")
        sb.Append("	KozaBango, ")
        sb.Append("	KozaBangoKbn, ")
        sb.Append("	YubinkyokuName, ")
        sb.Append("	YokinNo1, ")
        sb.Append("	YokinNo2, ")
        sb.Append("	RangaiUpper1, ")
        sb.Append("	RangaiUpper2, ")
        sb.Append("	RangaiLower1, ")
        sb.Append("	RangaiLower2, ")
        ' RowVersion is returned to the caller even though InsertInfo does not supply it, so its
        ' value comes from the database side.
        sb.Append("	RowVersion, ")
        sb.Append("	LastUpdateUserID, ")
        ' LastUpdateTime is the last column and so has no trailing comma. Adding a column after it
        ' means moving the comma as well.
        sb.Append("	LastUpdateTime ")
        ' The %NENDO% token is left literally in the SQL text. DataVersion is handed to ExecSelect
        ' alongside the text, so the helper receives both.
        sb.Append(" FROM T_ShzShinkokushoIppan%NENDO% ")
        ' Both key columns are bound as parameters instead of being concatenated into the text, so
        ' the ID values never change the SQL itself.
        sb.Append(" WHERE JimushoID = @JimushoID ")
        sb.Append(" AND   NaibuID   = @NaibuID ")

        ' The text is built once per call. Only the parameter values differ between calls.
        Dim strSQL As String = sb.ToString()

        ' パラメータ設定
        InParam.Add("@JimushoID", JimushoID)
        ' NaibuID is added as an Integer and JimushoID as a String, so the parameter types follow
        ' the .NET types of the method arguments.
        InParam.Add("@NaibuID", NaibuID)

        ' SQL実行
        If (con Is Nothing) Then
            ' With no connection, the overload without a connection or transaction is used. Any
            ' trans argument passed alongside a Nothing con is not forwarded on this branch.
            Return ExecSelect _
                (strSQL, InParam, AddressOf GetShzShinkokushoIppan, DataVersion)
        Else
            ' A supplied connection is forwarded together with trans, which may itself be Nothing.
            ' This lets the read take part in a caller's open transaction.
            Return ExecSelect _
                (con, trans, strSQL, InParam, AddressOf GetShzShinkokushoIppan, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 申告書（一般）データの削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション(Optional)</param>
    ''' <param name="trans">トランザクション(Optional)</param>
    ''' <returns>実績件数</returns>
    Public Function DeleteInfo(
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements ShzDacInterface.DeleteInfo

        ' 受け渡し用パラメータ作成
        Dim InParam As New ParameterCollection

        ' SQL文の作成
        Dim strSql As String = ""
        ' Deletes by the key pair given as arguments. The result is whatever count ExecDelete
        ' reports for this single statement, returned directly.
        strSql += "DELETE FROM T_ShzShinkokushoIppan%NENDO% "
        strSql += "WHERE JimushoID = @JimushoID "
        strSql += "AND   NaibuID   = @NaibuID "

        ' パラメータ設定
        InParam.Add("@JimushoID", JimushoID)
        ' As in SelectInfo, the key values are bound here once, because this overload runs the
        ' statement only one time.
        InParam.Add("@NaibuID", NaibuID)

        ' SQLの実行
        If (con Is Nothing) Then
            ' The same connection rule applies as in SelectInfo: trans is used only when con is
            ' also supplied.
            Return ExecDelete(strSql, InParam, DataVersion)
        Else
            Return ExecDelete(con, trans, strSql, InParam, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 申告書（一般）データの削除
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション(Optional)</param>
    ''' <param name="trans">トランザクション(Optional)</param>
    ''' <returns>実績件数</returns>
    Public Function DeleteInfo(
            ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements ShzDacInterface.DeleteInfo

        ' 受け渡し用パラメータ作成
        Dim InParam As New ParameterCollection

        ' SQL文の作成
        Dim strSql As String = ""
        ' This is the same statement as the key-based overload. Here it is built once and reused
        ' for every row in the dataset.
        strSql += "DELETE FROM T_ShzShinkokushoIppan%NENDO% "
        strSql += "WHERE JimushoID = @JimushoID "
        strSql += "AND   NaibuID   = @NaibuID "

        ' パラメータ設定
        InParam.Add("@JimushoID")
        ' The parameters are declared without values and then filled inside the loop. The one
        ' collection is reused, so each iteration overwrites the values from the previous row.
        InParam.Add("@NaibuID")

        ' 処理件数の初期化
        Dim SqlCnt As Integer = 0

        ' データ数分データ削除
        For Each dr As DataRow In ds.Tables("T_ShzShinkokushoIppan").Rows
            ' パラメータに値を設定
            InParam("@JimushoID").Value = dr("JimushoID")
            ' The key values come from each row's own JimushoID and NaibuID columns. The dataset
            ' must contain a table named T_ShzShinkokushoIppan; if it does not, the name lookup
            ' yields Nothing and reading its Rows fails before any delete runs.
            InParam("@NaibuID").Value = dr("NaibuID")

            ' SQLの実行
            If (con Is Nothing) Then
                ' The counts reported by each ExecDelete call are summed. For example, three rows
                ' that each report 1 give a total of 3.
                SqlCnt += ExecDelete(strSql, InParam, DataVersion)
            Else
                SqlCnt += ExecDelete(con, trans, strSql, InParam, DataVersion)
            End If
        Next

        ' If the table has no rows, the loop body never runs, no statement is executed, and 0 is
        ' returned.
        Return SqlCnt

    End Function

    ''' <summary>
    ''' 申告書（一般）データの登録
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="ds">登録データセット</param>
    ''' <param name="con">コネクション(Optional)</param>
    ''' <param name="trans">トランザクション(Optional)</param>
    ''' <returns>実績件数</returns>
    Public Function InsertInfo( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0
        ) As Integer Implements ShzDacInterface.InsertInfo

        ' 受け渡し用パラメータ作成
        Dim InParam As New ParameterCollection

        ' SQL文の作成
        Dim sb As System.Text.StringBuilder = New System.Text.StringBuilder()

        ' RowVersion is absent from this column list, so its value is left to the database.
        ' LastUpdateTime is listed, but it is filled by getdate() below instead of by a parameter.
        sb.Append("INSERT INTO T_ShzShinkokushoIppan%NENDO% ")
        sb.Append("( ")
        sb.Append("	JimushoID, ")
        sb.Append("	NaibuID, ")
        sb.Append("	ShinkokushoSofuKbn, ")
        sb.Append("	Shokan, ")
        sb.Append("	Yohi, ")
        sb.Append("	ZeimuShochoName, ")
        sb.Append("	ZeimuShochoNameKbn, ")
        sb.Append("	NozeichiAddressInyoMotoKbn, ")
        sb.Append("	NozeichiAddress1, ")
        sb.Append("	NozeichiAddress2, ")
        sb.Append("	NozeichiAddressKbn, ")
        sb.Append("	NozeichiTel, ")
        sb.Append("	NozeichiTelKbn, ")
        sb.Append("	YagoFurigana, ")
        sb.Append("	YagoFuriganaKbn, ")
        sb.Append("	Yago, ")
        sb.Append("	YagoKbn, ")
        sb.Append("	DaihyoshaFurigana, ")
        sb.Append("	DaihyoshaFuriganaKbn, ")
        sb.Append("	DaihyoshaName, ")
        sb.Append("	DaihyoshaNameKbn, ")
        sb.Append("	KeiriTantoshaName, ")
        sb.Append("	KeiriTantoshaNameKbn, ")
        sb.Append("	FromKazeiKikan, ")
        sb.Append("	ToKazeiKikan, ")
        sb.Append("	ShinkokushoKbn, ")
        sb.Append("	FromChukanShinkokuKikan, ")
        sb.Append("	ToChukanShinkokuKikan, ")
        sb.Append("	IppanKingaku1, ")
        sb.Append("	IppanKingaku1Kbn, ")
        sb.Append("	IppanKingaku2, ")
        sb.Append("	IppanKingaku2Kbn, ")
        sb.Append("	IppanKingaku3, ")
        sb.Append("	IppanKingaku3Kbn, ")
        sb.Append("	IppanKingaku4, ")
        sb.Append("	IppanKingaku4Kbn, ")
        sb.Append("	IppanKingaku5, ")
        sb.Append("	IppanKingaku6, ")
        sb.Append("	IppanKingaku7, ")
        sb.Append("	IppanKingaku8, ")
        sb.Append("	IppanKingaku9, ")
        sb.Append("	IppanKingaku10, ")
        sb.Append("	IppanKingaku11, ")
        sb.Append("	IppanKingaku12, ")
        sb.Append("	IppanKingaku13, ")
        sb.Append("	IppanKingaku14, ")
        sb.Append("	IppanKingaku15, ")
        sb.Append("	IppanKingaku15Kbn, ")
        sb.Append("	IppanKingaku16, ")
        sb.Append("	IppanKingaku16Kbn, ")
        sb.Append("	IppanKingaku17, ")
        sb.Append("	IppanKingaku18, ")
        sb.Append("	IppanKingaku19, ")
        sb.Append("	IppanKingaku20, ")
        sb.Append("	IppanKingaku21, ")
        sb.Append("	IppanKingaku22, ")
        sb.Append("	IppanKingaku23, ")
        sb.Append("	IppanKingaku24, ")
        sb.Append("	IppanKingaku25, ")
        sb.Append("	IppanKingaku26, ")
        sb.Append("	KappuKijunYuko, ")
        sb.Append("	KappuKijunMuko, ")
        sb.Append("	NobebaraiKijunYuko, ")
        sb.Append("	NobebaraiKijunMuko, ")
        sb.Append("	KojiShinkoKijunYuko, ")
        sb.Append("	KojiShinkoKijunMuko, ")
        sb.Append("	GenkinShugiYuko, ")
        sb.Append("	GenkinShugiMuko, ")
        sb.Append("	TokureiYuko, ")
        sb.Append("	TokureiMuko, ")
        sb.Append("	KoujoZeigakuCalc, ")
        sb.Append("	KazeiHyojun4PKingaku, ")
        sb.Append("	KazeiHyojun3PKingaku, ")
        sb.Append("	KazeiHyojunBlankName, ")
        sb.Append("	KazeiHyojunBlankKingaku, ")
        sb.Append("	Shohizei4PKingaku, ")
        sb.Append("	Shohizei3PKingaku, ")
        sb.Append("	ShohizeiBlankName, ")
        sb.Append("	ShohizeiBlankKingaku, ")
        sb.Append("	KijunkikanKazeiuriage, ")
        sb.Append("	BankName, ")
        sb.Append("	BankKbn, ")
        sb.Append("	ShitenName, ")
        sb.Append("	ShitenNameKbn, ")
        sb.Append("	ShitenKbn, ")
        sb.Append("	YokinName, ")
        sb.Append("	KozaBango, ")
        sb.Append("	KozaBangoKbn, ")
        sb.Append("	YubinkyokuName, ")
        sb.Append("	YokinNo1, ")
        sb.Append("	YokinNo2, ")
        sb.Append("	RangaiUpper1, ")
        sb.Append("	RangaiUpper2, ")
        sb.Append("	RangaiLower1, ")
        sb.Append("	RangaiLower2, ")
        sb.Append("	LastUpdateUserID, ")
        sb.Append("	LastUpdateTime ")
        ' The VALUES list must keep the same order and count as the column list above. Values are
        ' matched to columns by position, not by name.
        sb.Append(")VALUES( ")
        sb.Append("	@JimushoID, ")
        sb.Append("	@NaibuID, ")
        sb.Append("	@ShinkokushoSofuKbn, ")
        sb.Append("	@Shokan, ")
        sb.Append("	@Yohi, ")
        sb.Append("	@ZeimuShochoName, ")
        sb.Append("	@ZeimuShochoNameKbn, ")
        sb.Append("	@NozeichiAddressInyoMotoKbn, ")
        sb.Append("	@NozeichiAddress1, ")
        sb.Append("	@NozeichiAddress2, ")
        sb.Append("	@NozeichiAddressKbn, ")
        sb.Append("	@NozeichiTel, ")
        sb.Append("	@NozeichiTelKbn, ")
        sb.Append("	@YagoFurigana, ")
        sb.Append("	@YagoFuriganaKbn, ")
        sb.Append("	@Yago, ")
        sb.Append("	@YagoKbn, ")
        sb.Append("	@DaihyoshaFurigana, ")
        sb.Append("	@DaihyoshaFuriganaKbn, ")
        sb.Append("	@DaihyoshaName, ")
        sb.Append("	@DaihyoshaNameKbn, ")
        sb.Append("	@KeiriTantoshaName, ")
        sb.Append("	@KeiriTantoshaNameKbn, ")
        sb.Append("	@FromKazeiKikan, ")
        sb.Append("	@ToKazeiKikan, ")
        sb.Append("	@ShinkokushoKbn, ")
        sb.Append("	@FromChukanShinkokuKikan, ")
        sb.Append("	@ToChukanShinkokuKikan, ")
        sb.Append("	@IppanKingaku1, ")
        sb.Append("	@IppanKingaku1Kbn, ")
        sb.Append("	@IppanKingaku2, ")
        sb.Append("	@IppanKingaku2Kbn, ")
        sb.Append("	@IppanKingaku3, ")
        sb.Append("	@IppanKingaku3Kbn, ")
        sb.Append("	@IppanKingaku4, ")
        sb.Append("	@IppanKingaku4Kbn, ")
        sb.Append("	@IppanKingaku5, ")
        sb.Append("	@IppanKingaku6, ")
        sb.Append("	@IppanKingaku7, ")
        sb.Append("	@IppanKingaku8, ")
        sb.Append("	@IppanKingaku9, ")
        sb.Append("	@IppanKingaku10, ")
        sb.Append("	@IppanKingaku11, ")
        sb.Append("	@IppanKingaku12, ")
        sb.Append("	@IppanKingaku13, ")
        sb.Append("	@IppanKingaku14, ")
        sb.Append("	@IppanKingaku15, ")
        sb.Append("	@IppanKingaku15Kbn, ")
        sb.Append("	@IppanKingaku16, ")
        sb.Append("	@IppanKingaku16Kbn, ")
        sb.Append("	@IppanKingaku17, ")
        sb.Append("	@IppanKingaku18, ")
        sb.Append("	@IppanKingaku19, ")
        sb.Append("	@IppanKingaku20, ")
        sb.Append("	@IppanKingaku21, ")
        sb.Append("	@IppanKingaku22, ")
        sb.Append("	@IppanKingaku23, ")
        sb.Append("	@IppanKingaku24, ")
        sb.Append("	@IppanKingaku25, ")
        sb.Append("	@IppanKingaku26, ")
        sb.Append("	@KappuKijunYuko, ")
        sb.Append("	@KappuKijunMuko, ")
        sb.Append("	@NobebaraiKijunYuko, ")
        sb.Append("	@NobebaraiKijunMuko, ")
        sb.Append("	@KojiShinkoKijunYuko, ")
        sb.Append("	@KojiShinkoKijunMuko, ")
        sb.Append("	@GenkinShugiYuko, ")
        sb.Append("	@GenkinShugiMuko, ")
        sb.Append("	@TokureiYuko, ")
        sb.Append("	@TokureiMuko, ")
        sb.Append("	@KoujoZeigakuCalc, ")
        sb.Append("	@KazeiHyojun4PKingaku, ")
        sb.Append("	@KazeiHyojun3PKingaku, ")
        sb.Append("	@KazeiHyojunBlankName, ")
        sb.Append("	@KazeiHyojunBlankKingaku, ")
        sb.Append("	@Shohizei4PKingaku, ")
        sb.Append("	@Shohizei3PKingaku, ")
        sb.Append("	@ShohizeiBlankName, ")
        sb.Append("	@ShohizeiBlankKingaku, ")
        sb.Append("	@KijunkikanKazeiuriage, ")
        sb.Append("	@BankName, ")
        sb.Append("	@BankKbn, ")
        sb.Append("	@ShitenName, ")
        sb.Append("	@ShitenNameKbn, ")
        sb.Append("	@ShitenKbn, ")
        sb.Append("	@YokinName, ")
        sb.Append("	@KozaBango, ")
        sb.Append("	@KozaBangoKbn, ")
        sb.Append("	@YubinkyokuName, ")
        sb.Append("	@YokinNo1, ")
        sb.Append("	@YokinNo2, ")
        sb.Append("	@RangaiUpper1, ")
        sb.Append("	@RangaiUpper2, ")
        sb.Append("	@RangaiLower1, ")
        sb.Append("	@RangaiLower2, ")
        sb.Append("	@LastUpdateUserID, ")
        ' The database server's clock stamps LastUpdateTime. Any LastUpdateTime value in the
        ' incoming row is therefore ignored, and there is no parameter for it.
        sb.Append("	getdate() ")
        sb.Append(") ")

        Dim strSql As String = sb.ToString()

        ' パラメータ定義
        InParam.Add("@JimushoID")
        ' One parameter is declared for each @ placeholder in the VALUES list. Each name must
        ' match its placeholder exactly. Values are assigned later, once per row.
        InParam.Add("@NaibuID")
        InParam.Add("@ShinkokushoSofuKbn")
        InParam.Add("@Shokan")
        InParam.Add("@Yohi")
        InParam.Add("@ZeimuShochoName")
        InParam.Add("@ZeimuShochoNameKbn")
        InParam.Add("@NozeichiAddressInyoMotoKbn")
        InParam.Add("@NozeichiAddress1")
        InParam.Add("@NozeichiAddress2")
        InParam.Add("@NozeichiAddressKbn")
        InParam.Add("@NozeichiTel")
        InParam.Add("@NozeichiTelKbn")
        InParam.Add("@YagoFurigana")
        InParam.Add("@YagoFuriganaKbn")
        InParam.Add("@Yago")
        InParam.Add("@YagoKbn")
        InParam.Add("@DaihyoshaFurigana")
        InParam.Add("@DaihyoshaFuriganaKbn")
        InParam.Add("@DaihyoshaName")
        InParam.Add("@DaihyoshaNameKbn")
        InParam.Add("@KeiriTantoshaName")
        InParam.Add("@KeiriTantoshaNameKbn")
        InParam.Add("@FromKazeiKikan")
        InParam.Add("@ToKazeiKikan")
        InParam.Add("@ShinkokushoKbn")
        InParam.Add("@FromChukanShinkokuKikan")
        InParam.Add("@ToChukanShinkokuKikan")
        InParam.Add("@IppanKingaku1")
        InParam.Add("@IppanKingaku1Kbn")
        InParam.Add("@IppanKingaku2")
        InParam.Add("@IppanKingaku2Kbn")
        InParam.Add("@IppanKingaku3")
        InParam.Add("@IppanKingaku3Kbn")
        InParam.Add("@IppanKingaku4")
        InParam.Add("@IppanKingaku4Kbn")
        InParam.Add("@IppanKingaku5")
        InParam.Add("@IppanKingaku6")
        InParam.Add("@IppanKingaku7")
        InParam.Add("@IppanKingaku8")
        InParam.Add("@IppanKingaku9")
        InParam.Add("@IppanKingaku10")
        InParam.Add("@IppanKingaku11")
        InParam.Add("@IppanKingaku12")
        InParam.Add("@IppanKingaku13")
        InParam.Add("@IppanKingaku14")
        InParam.Add("@IppanKingaku15")
        InParam.Add("@IppanKingaku15Kbn")
        InParam.Add("@IppanKingaku16")
        InParam.Add("@IppanKingaku16Kbn")
        InParam.Add("@IppanKingaku17")
        InParam.Add("@IppanKingaku18")
        InParam.Add("@IppanKingaku19")
        InParam.Add("@IppanKingaku20")
        InParam.Add("@IppanKingaku21")
        InParam.Add("@IppanKingaku22")
        InParam.Add("@IppanKingaku23")
        InParam.Add("@IppanKingaku24")
        InParam.Add("@IppanKingaku25")
        InParam.Add("@IppanKingaku26")
        InParam.Add("@KappuKijunYuko")
        InParam.Add("@KappuKijunMuko")
        InParam.Add("@NobebaraiKijunYuko")
        InParam.Add("@NobebaraiKijunMuko")
        InParam.Add("@KojiShinkoKijunYuko")
        InParam.Add("@KojiShinkoKijunMuko")
        InParam.Add("@GenkinShugiYuko")
        InParam.Add("@GenkinShugiMuko")
        InParam.Add("@TokureiYuko")
        InParam.Add("@TokureiMuko")
        InParam.Add("@KoujoZeigakuCalc")
        InParam.Add("@KazeiHyojun4PKingaku")
        InParam.Add("@KazeiHyojun3PKingaku")
        InParam.Add("@KazeiHyojunBlankName")
        InParam.Add("@KazeiHyojunBlankKingaku")
        InParam.Add("@Shohizei4PKingaku")
        InParam.Add("@Shohizei3PKingaku")
        InParam.Add("@ShohizeiBlankName")
        InParam.Add("@ShohizeiBlankKingaku")
        InParam.Add("@KijunkikanKazeiuriage")
        InParam.Add("@BankName")
        InParam.Add("@BankKbn")
        InParam.Add("@ShitenName")
        InParam.Add("@ShitenNameKbn")
        InParam.Add("@ShitenKbn")
        InParam.Add("@YokinName")
        InParam.Add("@KozaBango")
        InParam.Add("@KozaBangoKbn")
        InParam.Add("@YubinkyokuName")
        InParam.Add("@YokinNo1")
        InParam.Add("@YokinNo2")
        InParam.Add("@RangaiUpper1")
        InParam.Add("@RangaiUpper2")
        InParam.Add("@RangaiLower1")
        InParam.Add("@RangaiLower2")
        InParam.Add("@LastUpdateUserID")

        ' 処理件数の初期化
        Dim SqlCnt As Integer = 0

        ' データ数分データ登録
        For Each dr As DataRow In ds.Tables("T_ShzShinkokushoIppan").Rows
            ' パラメータに値を設定
            InParam("@JimushoID").Value = JimushoID
            ' The key values come from the method arguments, not from the row. Every row inserted
            ' in this call therefore gets the same JimushoID and NaibuID, whatever those columns
            ' hold in the dataset.
            InParam("@NaibuID").Value = NaibuID
            ' The remaining values are copied from the row by column name. A column missing from
            ' the DataTable makes the row indexer throw. A DBNull in the row is passed through as
            ' the parameter value.
            InParam("@ShinkokushoSofuKbn").Value = dr("ShinkokushoSofuKbn")
            InParam("@Shokan").Value = dr("Shokan")
            InParam("@Yohi").Value = dr("Yohi")
            InParam("@ZeimuShochoName").Value = dr("ZeimuShochoName")
            InParam("@ZeimuShochoNameKbn").Value = dr("ZeimuShochoNameKbn")
            InParam("@NozeichiAddressInyoMotoKbn").Value = dr("NozeichiAddressInyoMotoKbn")
            InParam("@NozeichiAddress1").Value = dr("NozeichiAddress1")
            InParam("@NozeichiAddress2").Value = dr("NozeichiAddress2")
            InParam("@NozeichiAddressKbn").Value = dr("NozeichiAddressKbn")
            InParam("@NozeichiTel").Value = dr("NozeichiTel")
            InParam("@NozeichiTelKbn").Value = dr("NozeichiTelKbn")
            InParam("@YagoFurigana").Value = dr("YagoFurigana")
            InParam("@YagoFuriganaKbn").Value = dr("YagoFuriganaKbn")
            InParam("@Yago").Value = dr("Yago")
            InParam("@YagoKbn").Value = dr("YagoKbn")
            InParam("@DaihyoshaFurigana").Value = dr("DaihyoshaFurigana")
            InParam("@DaihyoshaFuriganaKbn").Value = dr("DaihyoshaFuriganaKbn")
            InParam("@DaihyoshaName").Value = dr("DaihyoshaName")
            InParam("@DaihyoshaNameKbn").Value = dr("DaihyoshaNameKbn")
            InParam("@KeiriTantoshaName").Value = dr("KeiriTantoshaName")
            InParam("@KeiriTantoshaNameKbn").Value = dr("KeiriTantoshaNameKbn")
            InParam("@FromKazeiKikan").Value = dr("FromKazeiKikan")
            InParam("@ToKazeiKikan").Value = dr("ToKazeiKikan")
            InParam("@ShinkokushoKbn").Value = dr("ShinkokushoKbn")
            InParam("@FromChukanShinkokuKikan").Value = dr("FromChukanShinkokuKikan")
            InParam("@ToChukanShinkokuKikan").Value = dr("ToChukanShinkokuKikan")
            InParam("@IppanKingaku1").Value = dr("IppanKingaku1")
            InParam("@IppanKingaku1Kbn").Value = dr("IppanKingaku1Kbn")
            InParam("@IppanKingaku2").Value = dr("IppanKingaku2")
            InParam("@IppanKingaku2Kbn").Value = dr("IppanKingaku2Kbn")
            InParam("@IppanKingaku3").Value = dr("IppanKingaku3")
            InParam("@IppanKingaku3Kbn").Value = dr("IppanKingaku3Kbn")
            InParam("@IppanKingaku4").Value = dr("IppanKingaku4")
            InParam("@IppanKingaku4Kbn").Value = dr("IppanKingaku4Kbn")
            InParam("@IppanKingaku5").Value = dr("IppanKingaku5")
            InParam("@IppanKingaku6").Value = dr("IppanKingaku6")
            InParam("@IppanKingaku7").Value = dr("IppanKingaku7")
            InParam("@IppanKingaku8").Value = dr("IppanKingaku8")
            InParam("@IppanKingaku9").Value = dr("IppanKingaku9")
            InParam("@IppanKingaku10").Value = dr("IppanKingaku10")
            InParam("@IppanKingaku11").Value = dr("IppanKingaku11")
            InParam("@IppanKingaku12").Value = dr("IppanKingaku12")
            InParam("@IppanKingaku13").Value = dr("IppanKingaku13")
            InParam("@IppanKingaku14").Value = dr("IppanKingaku14")
            InParam("@IppanKingaku15").Value = dr("IppanKingaku15")
            InParam("@IppanKingaku15Kbn").Value = dr("IppanKingaku15Kbn")
            InParam("@IppanKingaku16").Value = dr("IppanKingaku16")
            InParam("@IppanKingaku16Kbn").Value = dr("IppanKingaku16Kbn")
            InParam("@IppanKingaku17").Value = dr("IppanKingaku17")
            InParam("@IppanKingaku18").Value = dr("IppanKingaku18")
            InParam("@IppanKingaku19").Value = dr("IppanKingaku19")
            InParam("@IppanKingaku20").Value = dr("IppanKingaku20")
            InParam("@IppanKingaku21").Value = dr("IppanKingaku21")
            InParam("@IppanKingaku22").Value = dr("IppanKingaku22")
            InParam("@IppanKingaku23").Value = dr("IppanKingaku23")
            InParam("@IppanKingaku24").Value = dr("IppanKingaku24")
            InParam("@IppanKingaku25").Value = dr("IppanKingaku25")
            InParam("@IppanKingaku26").Value = dr("IppanKingaku26")
            InParam("@KappuKijunYuko").Value = dr("KappuKijunYuko")
            InParam("@KappuKijunMuko").Value = dr("KappuKijunMuko")
            InParam("@NobebaraiKijunYuko").Value = dr("NobebaraiKijunYuko")
            InParam("@NobebaraiKijunMuko").Value = dr("NobebaraiKijunMuko")
            InParam("@KojiShinkoKijunYuko").Value = dr("KojiShinkoKijunYuko")
            InParam("@KojiShinkoKijunMuko").Value = dr("KojiShinkoKijunMuko")
            InParam("@GenkinShugiYuko").Value = dr("GenkinShugiYuko")
            InParam("@GenkinShugiMuko").Value = dr("GenkinShugiMuko")
            InParam("@TokureiYuko").Value = dr("TokureiYuko")
            InParam("@TokureiMuko").Value = dr("TokureiMuko")
            InParam("@KoujoZeigakuCalc").Value = dr("KoujoZeigakuCalc")
            InParam("@KazeiHyojun4PKingaku").Value = dr("KazeiHyojun4PKingaku")
            InParam("@KazeiHyojun3PKingaku").Value = dr("KazeiHyojun3PKingaku")
            InParam("@KazeiHyojunBlankName").Value = dr("KazeiHyojunBlankName")
            InParam("@KazeiHyojunBlankKingaku").Value = dr("KazeiHyojunBlankKingaku")
            InParam("@Shohizei4PKingaku").Value = dr("Shohizei4PKingaku")
            InParam("@Shohizei3PKingaku").Value = dr("Shohizei3PKingaku")
            InParam("@ShohizeiBlankName").Value = dr("ShohizeiBlankName")
            InParam("@ShohizeiBlankKingaku").Value = dr("ShohizeiBlankKingaku")
            InParam("@KijunkikanKazeiuriage").Value = dr("KijunkikanKazeiuriage")
            InParam("@BankName").Value = dr("BankName")
            InParam("@BankKbn").Value = dr("BankKbn")
            InParam("@ShitenName").Value = dr("ShitenName")
            InParam("@ShitenNameKbn").Value = dr("ShitenNameKbn")
            InParam("@ShitenKbn").Value = dr("ShitenKbn")
            InParam("@YokinName").Value = dr("YokinName")
            InParam("@KozaBango").Value = dr("KozaBango")
            InParam("@KozaBangoKbn").Value = dr("KozaBangoKbn")
            InParam("@YubinkyokuName").Value = dr("YubinkyokuName")
            InParam("@YokinNo1").Value = dr("YokinNo1")
            InParam("@YokinNo2").Value = dr("YokinNo2")
            InParam("@RangaiUpper1").Value = dr("RangaiUpper1")
            InParam("@RangaiUpper2").Value = dr("RangaiUpper2")
            InParam("@RangaiLower1").Value = dr("RangaiLower1")
            InParam("@RangaiLower2").Value = dr("RangaiLower2")
            ' The last-update user comes from the row, while the last-update time is set by the
            ' server. A caller must fill LastUpdateUserID on every row it passes in.
            InParam("@LastUpdateUserID").Value = dr("LastUpdateUserID")

            ' SQL実行
            If (con Is Nothing) Then
                ' Counts from each ExecInsert call are summed, in the same way as in the
                ' dataset-based DeleteInfo. An empty table returns 0 without touching the
                ' database.
                SqlCnt += ExecInsert(strSql, InParam, DataVersion)
            Else
                SqlCnt += ExecInsert(con, trans, strSql, InParam, DataVersion)
            End If
        Next

        ' The total covers all rows in the input table, so a caller can compare it with the row
        ' count it supplied.
        Return SqlCnt

    End Function

    ''' <summary>
    ''' 申告書（一般）データ用データセットの作成
    ''' </summary>
    ''' <returns>作成データセット</returns>
    Private Function GetShzShinkokushoIppan() As DataSet
        ' Builds the empty result container that SelectInfo passes to ExecSelect by AddressOf. The
        ' table name must match the one that the delete and insert loops look up.
        Try
            ' A new DataSet is created on each call, so each select gets its own container.
            Dim ds As New DataSet

            ' テーブルをセット
            ds.Tables.Add("T_ShzShinkokushoIppan")

            ' The table gets only a name here. No columns are defined at this point.
            Return ds

        Catch ex As Exception

            ' Any failure while the DataSet is being created is passed on to the caller unchanged
            ' in type.
            Throw ex

        End Try

    End Function

End Class
