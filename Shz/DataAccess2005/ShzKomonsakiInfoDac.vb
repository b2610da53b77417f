' Reads rows of M_CmmKomonsakiInfo from SQL Server and returns them as DataSets through
' ShzDacInterface and extra overloads. Each select method builds its SQL text in a StringBuilder
' and binds its arguments in a DacBase.ParameterCollection. It then passes both to the inherited
' ExecSelect together with GetCmmKomonsakiInfo, which supplies the DataSet to be filled. When con
' is not Nothing, the caller's connection and transaction are forwarded; otherwise the ExecSelect
' overload without them is used. The delete and insert members do no database work and return 0,
' so this class only reads.
Option Strict On

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Shz
Imports Jalnorex.Ixvorio.Shz.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Text

''' <summary>
''' Declares no fields, so calls share no state: each method keeps its SQL and parameters in locals,
''' and all database access goes through members inherited from DacBase.
''' </summary>
<ClassVersionAttribute("10.2.0")> _
Public Class ShzKomonsakiInfoDac
    Inherits DacBase
    Implements ShzDacInterface

#Region "Declarations"

    ''' <summary>
    ''' Constant identifier reported through ShzDacInterface. Any caller that compares against it
    ''' depends on this exact text, so changing the string changes what those callers see.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ShzDacInterface.TypeDataSetId
        Get
            Return "ShzKomonsakiInfoData"
        End Get
    End Property

    ''' <summary>
    ''' Returns every column listed below for rows whose JimushoID and NaibuID both equal the
    ''' arguments. No row count is checked here, so an empty or multi-row result is passed back as
    ''' ExecSelect returns it.
    ''' </summary>
    Public Function SelectInfo( _
                        ByVal jimushoID As String, _
                        ByVal naibuID As Integer, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Integer = 0 _
                    ) As DataSet Implements ShzDacInterface.SelectInfo

        'コマンドパラメータオブジェクトを生成
        Dim cprms As DacBase.ParameterCollection

        'SQL文の生成
        Dim sql As New StringBuilder

        'データの取得
        With sql
            ' The columns are spelled out rather than selected with *, so the result has these
            ' columns in this order. A column added to the table is not returned until it is
            ' appended here. Every entry except the last ends with a comma.
            .Append("SELECT ")
            .Append("	JimushoID, ")
            .Append("	NaibuID, ")
            .Append("	KomonsakiID, ")
            .Append("	KomonsakiName, ")
            .Append("	HojinKojinKbn, ")
            .Append("	FukushaKbn, ")
            .Append("	ShuseishinkokuKbn, ")
            .Append("	FukusuJigyoKbn, ")
            .Append("	ParentKbn, ")
            .Append("	ParentNaibuID, ")
            .Append("	ZennenNaibuID, ")
            .Append("	GroupID, ")
            .Append("	HyojiName, ")
            .Append("	KomonsakiNameFurigana, ")
            .Append("	Kensakukey, ")
            .Append("	FromJigyoNendo, ")
            .Append("	ToJigyoNendo, ")
            .Append("	Yago, ")
            .Append("	YagoFurigana, ")
            .Append("	ZipCode, ")
            .Append("	Address1, ")
            .Append("	Address2, ")
            .Append("	AddressFurigana1, ")
            .Append("	AddressFurigana2, ")
            .Append("	Tel1, ")
            .Append("	Tel2, ")
            .Append("	Fax, ")
            .Append("	DaihyoshaName, ")
            .Append("	DaihyoshaNameFurigana, ")
            .Append("	DaihyoshaZipCode, ")
            .Append("	DaihyoshaAddress1, ")
            .Append("	DaihyoshaAddress2, ")
            .Append("	DaihyoshaAddressFurigana1, ")
            .Append("	DaihyoshaAddressFurigana2, ")
            .Append("	DaihyoshaTel, ")
            .Append("	DaihyoshaKeitaiTel, ")
            .Append("	JigyoShumoku, ")
            .Append("	HomePageAddress, ")
            .Append("	MailAddress, ")
            .Append("	KanyoZeirishi, ")
            .Append("	KanyoZeirishiTel, ")
            .Append("	TantoshaID1, ")
            .Append("	TantoshaName1, ")
            .Append("	TantoshaID2, ")
            .Append("	TantoshaName2, ")
            .Append("	TantoshaID3, ")
            .Append("	TantoshaName3, ")
            .Append("	KanyoStartDate, ")
            .Append("	KanyoEndDate, ")
            .Append("	SetsuritsuDate, ")
            .Append("	Kisu, ")
            .Append("	FromKazeiKikan, ")
            .Append("	ToKazeiKikan, ")
            .Append("	ShimebiMonth, ")
            .Append("	ShimebiDay, ")
            .Append("	JigyoTsukisu, ")
            .Append("	Shihonkin, ")
            .Append("	ShihonTsumitatekin, ")
            .Append("	HakkoKabusu, ")
            .Append("	HakkozumiKabusu, ")
            .Append("	Todofuken, ")
            .Append("	TeishutsusakiZeimushoCode, ")
            .Append("	TeishutsusakiZeimushoName, ")
            .Append("	SeiriCode, ")
            .Append("	TodofukenZeiJimushoCode, ")
            .Append("	TodofukenZeiJimushoName, ")
            .Append("	ShikuchosonYakubaCode, ")
            .Append("	ShikuchosonYakubaName, ")
            .Append("	AoiroshinkokuKbn, ")
            .Append("	KazeiKbn, ")
            .Append("	ShohizeiShoriHoho, ")
            .Append("	ShirekojoAnbunKbn, ")
            .Append("	ShohizeigakuHasuShori, ")
            .Append("	JigyobunruiKbn, ")
            .Append("	JigyoKbn1, ")
            .Append("	JigyoName1, ")
            .Append("	JigyoKbn2, ")
            .Append("	JigyoName2, ")
            .Append("	JigyoKbn3, ")
            .Append("	JigyoName3, ")
            .Append("	JigyoKbn4, ")
            .Append("	JigyoName4, ")
            .Append("	JigyoKbn5, ")
            .Append("	JigyoName5, ")
            .Append("	JigyoKbn6, ")
            .Append("	JigyoName6, ")
            .Append("	ItemName1, ")
            .Append("	ItemNaiyo1, ")
            .Append("	ItemName2, ")
            .Append("	ItemNaiyo2, ")
            .Append("	ItemName3, ")
            .Append("	ItemNaiyo3, ")
            .Append("	ItemName4, ")
            .Append("	ItemNaiyo4, ")
            .Append("	ItemName5, ")
            .Append("	ItemNaiyo5, ")
            .Append("	ItemName6, ")
            .Append("	ItemNaiyo6, ")
            .Append("	NewYearsDayAddress1, ")
            .Append("	NewYearsDayAddress2, ")
            .Append("	ShinkokushoShuruiKbn, ")
            .Append("	AoiroSpecialKojoKbn, ")
            .Append("	Birthday, ")
            .Append("	Seibetsu, ")
            .Append("	SetainushiName, ")
            .Append("	Tsudukigara, ")
            .Append("	KanyuGroupName, ")
            .Append("	ShinkokushoSofuKbn, ")
            .Append("	Zeirishiho30Jo, ")
            .Append("	Zeirishiho33Jo2, ")
            .Append("	ShikibetsuNumber, ")
            .Append("	RiyoshaID, ")
            .Append("	JunzuruWariai, ")
            .Append("	HojinNumber, ")
            .Append("	NumberID, ")
            ' RowVersion, LastUpdateUserID and LastUpdateTime are returned for callers that hold
            ' the DataSet; nothing in this class reads them.
            .Append("	RowVersion, ")
            .Append("	LastUpdateUserID, ")
            .Append("	LastUpdateTime ")
            ' Each fragment ends with a space so the concatenated pieces stay separated, for
            ' example "FROM   M_CmmKomonsakiInfo " followed by "where ...".
            .Append("FROM   M_CmmKomonsakiInfo ")
            .Append("where jimushoID = @JimushoID ")
            .Append("and NaibuID = @NaibuID ")

        End With

        ' These names must match the @ names in the SQL text exactly. jimushoID and naibuID are
        ' sent as parameter values, not spliced into the text, so a quote inside jimushoID does
        ' not change the statement.
        cprms = New DacBase.ParameterCollection
        With cprms
            .Add("@JimushoID", jimushoID)
            .Add("@NaibuID", naibuID)
        End With

        ' A Nothing con selects the ExecSelect overload that takes no connection or transaction.
        ' In that branch trans is not passed on, even if the caller supplied one.
        If con Is Nothing Then
            ' AddressOf hands over GetCmmKomonsakiInfo as a delegate rather than a ready DataSet;
            ' dataVersion is forwarded unchanged and is not used in this query's text.
            Return Me.ExecSelect(sql.ToString, cprms, AddressOf Me.GetCmmKomonsakiInfo, dataVersion)
        Else
            ' Passing con and trans lets the select run on the caller's connection and inside its
            ' transaction; trans may still be Nothing here and is forwarded as is.
            Return Me.ExecSelect(con, trans, sql.ToString, cprms, AddressOf Me.GetCmmKomonsakiInfo, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' Same flow as the naibuID overload of SelectInfo, but it keeps every row whose ParentNaibuID
    ''' equals parentNaibuID. It is not part of ShzDacInterface, so callers must hold the concrete
    ''' class to use it.
    ''' </summary>
    Public Function SelectInfoParentNaibuId( _
                        ByVal jimushoID As String, _
                        ByVal parentNaibuID As Integer, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Integer = 0 _
                    ) As DataSet

        'コマンドパラメータオブジェクトを生成
        Dim cprms As DacBase.ParameterCollection

        'SQL文の生成
        Dim sql As New StringBuilder

        'データの取得
        With sql
            ' This column set differs from the naibuID overload. ShikuchosonName, ShikuchosonCode
            ' and ChushoKigyoKbn are added, while JigyoKbn6, JigyoName6, HojinNumber and NumberID
            ' are left out. Code reading this result must not assume the same columns as the other
            ' overloads.
            .Append("SELECT ")
            .Append("	JimushoID, ")
            .Append("	NaibuID, ")
            .Append("	KomonsakiID, ")
            .Append("	KomonsakiName, ")
            .Append("	HojinKojinKbn, ")
            .Append("	FukushaKbn, ")
            .Append("	ShuseishinkokuKbn, ")
            .Append("	FukusuJigyoKbn, ")
            .Append("	ParentKbn, ")
            .Append("	ParentNaibuID, ")
            .Append("	ZennenNaibuID, ")
            .Append("	GroupID, ")
            .Append("	HyojiName, ")
            .Append("	KomonsakiNameFurigana, ")
            .Append("	Kensakukey, ")
            .Append("	FromJigyoNendo, ")
            .Append("	ToJigyoNendo, ")
            .Append("	Yago, ")
            .Append("	YagoFurigana, ")
            .Append("	ZipCode, ")
            .Append("	Address1, ")
            .Append("	Address2, ")
            .Append("	AddressFurigana1, ")
            .Append("	AddressFurigana2, ")
            .Append("	Tel1, ")
            .Append("	Tel2, ")
            .Append("	Fax, ")
            .Append("	DaihyoshaName, ")
            .Append("	DaihyoshaNameFurigana, ")
            .Append("	DaihyoshaZipCode, ")
            .Append("	DaihyoshaAddress1, ")
            .Append("	DaihyoshaAddress2, ")
            .Append("	DaihyoshaAddressFurigana1, ")
            .Append("	DaihyoshaAddressFurigana2, ")
            .Append("	DaihyoshaTel, ")
            .Append("	DaihyoshaKeitaiTel, ")
            .Append("	JigyoShumoku, ")
            .Append("	HomePageAddress, ")
            .Append("	MailAddress, ")
            .Append("	KanyoZeirishi, ")
            .Append("	KanyoZeirishiTel, ")
            .Append("	TantoshaID1, ")
            .Append("	TantoshaName1, ")
            .Append("	TantoshaID2, ")
            .Append("	TantoshaName2, ")
            .Append("	TantoshaID3, ")
            .Append("	TantoshaName3, ")
            .Append("	KanyoStartDate, ")
            .Append("	KanyoEndDate, ")
            .Append("	SetsuritsuDate, ")
            .Append("	Kisu, ")
            .Append("	FromKazeiKikan, ")
            .Append("	ToKazeiKikan, ")
            .Append("	ShimebiMonth, ")
            .Append("	ShimebiDay, ")
            .Append("	JigyoTsukisu, ")
            .Append("	Shihonkin, ")
            .Append("	ShihonTsumitatekin, ")
            .Append("	HakkoKabusu, ")
            .Append("	HakkozumiKabusu, ")
            .Append("	Todofuken, ")
            .Append("	ShikuchosonName, ")
            .Append("	ShikuchosonCode, ")
            .Append("	TeishutsusakiZeimushoCode, ")
            .Append("	TeishutsusakiZeimushoName, ")
            .Append("	SeiriCode, ")
            .Append("	TodofukenZeiJimushoCode, ")
            .Append("	TodofukenZeiJimushoName, ")
            .Append("	ShikuchosonYakubaCode, ")
            .Append("	ShikuchosonYakubaName, ")
            .Append("	AoiroshinkokuKbn, ")
            .Append("	ChushoKigyoKbn, ")
            .Append("	KazeiKbn, ")
            .Append("	ShohizeiShoriHoho, ")
            .Append("	ShirekojoAnbunKbn, ")
            .Append("	ShohizeigakuHasuShori, ")
            .Append("	JigyobunruiKbn, ")
            .Append("	JigyoKbn1, ")
            .Append("	JigyoName1, ")
            .Append("	JigyoKbn2, ")
            .Append("	JigyoName2, ")
            .Append("	JigyoKbn3, ")
            .Append("	JigyoName3, ")
            .Append("	JigyoKbn4, ")
            .Append("	JigyoName4, ")
            .Append("	JigyoKbn5, ")
            .Append("	JigyoName5, ")
            .Append("	ItemName1, ")
            .Append("	ItemNaiyo1, ")
            .Append("	ItemName2, ")
            .Append("	ItemNaiyo2, ")
            .Append("	ItemName3, ")
            .Append("	ItemNaiyo3, ")
            .Append("	ItemName4, ")
            .Append("	ItemNaiyo4, ")
            .Append("	ItemName5, ")
            .Append("	ItemNaiyo5, ")
            .Append("	ItemName6, ")
            .Append("	ItemNaiyo6, ")
            .Append("	NewYearsDayAddress1, ")
            .Append("	NewYearsDayAddress2, ")
            .Append("	ShinkokushoShuruiKbn, ")
            .Append("	AoiroSpecialKojoKbn, ")
            .Append("	Birthday, ")
            .Append("	Seibetsu, ")
            .Append("	SetainushiName, ")
            .Append("	Tsudukigara, ")
            .Append("	KanyuGroupName, ")
            .Append("	ShinkokushoSofuKbn, ")
            .Append("	Zeirishiho30Jo, ")
            .Append("	Zeirishiho33Jo2, ")
            .Append("	ShikibetsuNumber, ")
            .Append("	RiyoshaID, ")
            .Append("	JunzuruWariai, ")
            .Append("	RowVersion, ")
            .Append("	LastUpdateUserID, ")
            .Append("	LastUpdateTime ")
            .Append("FROM   M_CmmKomonsakiInfo ")
            .Append("where jimushoID = @JimushoID ")
            ' Only JimushoID and ParentNaibuID filter the rows, and there is no ORDER BY, so row
            ' order is whatever the server returns.
            .Append("and ParentNaibuID = @ParentNaibuID ")

        End With

        ' @ParentNaibuID must keep this exact name to match the WHERE clause above.
        cprms = New DacBase.ParameterCollection
        With cprms
            .Add("@JimushoID", jimushoID)
            .Add("@ParentNaibuID", parentNaibuID)
        End With

        If con Is Nothing Then
            Return Me.ExecSelect(sql.ToString, cprms, AddressOf Me.GetCmmKomonsakiInfo, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, cprms, AddressOf Me.GetCmmKomonsakiInfo, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 項目情報データセットを取得する。
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="komonsakiID"></param>
    ''' <param name="fromJigyoNendo"></param>
    ''' <param name="toJigyoNendo"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo( _
                        ByVal jimushoID As String, _
                        ByVal komonsakiID As String, _
                        ByVal fromJigyoNendo As Date, _
                        ByVal toJigyoNendo As Date, _
                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Integer = 0 _
                    ) As DataSet
        'コマンドパラメータオブジェクトを生成
        Dim cprms As DacBase.ParameterCollection

        'SQL文の生成
        Dim sql As New StringBuilder

        'データの取得
        With sql
            ' Columns are qualified with the table name because the join below brings in
            ' M_CmmKomonsakiShoriKbn, which also has JimushoID, NaibuID and FromJigyoNendo;
            ' unqualified names would be ambiguous. This list omits ShikibetsuNumber, RiyoshaID,
            ' JunzuruWariai, JigyoKbn6, JigyoName6, HojinNumber and NumberID, which the naibuID
            ' overload returns.
            .Append("SELECT ")
            .Append("	M_CmmKomonsakiInfo.JimushoID, ")
            .Append("	M_CmmKomonsakiInfo.NaibuID, ")
            .Append("	M_CmmKomonsakiInfo.KomonsakiID, ")
            .Append("	M_CmmKomonsakiInfo.KomonsakiName, ")
            .Append("	M_CmmKomonsakiInfo.HojinKojinKbn, ")
            .Append("	M_CmmKomonsakiInfo.FukushaKbn, ")
            .Append("	M_CmmKomonsakiInfo.ShuseishinkokuKbn, ")
            .Append("	M_CmmKomonsakiInfo.FukusuJigyoKbn, ")
            .Append("	M_CmmKomonsakiInfo.ParentKbn, ")
            .Append("	M_CmmKomonsakiInfo.ParentNaibuID, ")
            .Append("	M_CmmKomonsakiInfo.ZennenNaibuID, ")
            .Append("	M_CmmKomonsakiInfo.GroupID, ")
            .Append("	M_CmmKomonsakiInfo.HyojiName, ")
            .Append("	M_CmmKomonsakiInfo.KomonsakiNameFurigana, ")
            .Append("	M_CmmKomonsakiInfo.Kensakukey, ")
            .Append("	M_CmmKomonsakiInfo.FromJigyoNendo, ")
            .Append("	M_CmmKomonsakiInfo.ToJigyoNendo, ")
            .Append("	M_CmmKomonsakiInfo.Yago, ")
            .Append("	M_CmmKomonsakiInfo.YagoFurigana, ")
            .Append("	M_CmmKomonsakiInfo.ZipCode, ")
            .Append("	M_CmmKomonsakiInfo.Address1, ")
            .Append("	M_CmmKomonsakiInfo.Address2, ")
            .Append("	M_CmmKomonsakiInfo.AddressFurigana1, ")
            .Append("	M_CmmKomonsakiInfo.AddressFurigana2, ")
            .Append("	M_CmmKomonsakiInfo.Tel1, ")
            .Append("	M_CmmKomonsakiInfo.Tel2, ")
            .Append("	M_CmmKomonsakiInfo.Fax, ")
            .Append("	M_CmmKomonsakiInfo.DaihyoshaName, ")
            .Append("	M_CmmKomonsakiInfo.DaihyoshaNameFurigana, ")
            .Append("	M_CmmKomonsakiInfo.DaihyoshaZipCode, ")
            .Append("	M_CmmKomonsakiInfo.DaihyoshaAddress1, ")
            .Append("	M_CmmKomonsakiInfo.DaihyoshaAddress2, ")
            .Append("	M_CmmKomonsakiInfo.DaihyoshaAddressFurigana1, ")
            .Append("	M_CmmKomonsakiInfo.DaihyoshaAddressFurigana2, ")
            .Append("	M_CmmKomonsakiInfo.DaihyoshaTel, ")
            .Append("	M_CmmKomonsakiInfo.DaihyoshaKeitaiTel, ")
            .Append("	M_CmmKomonsakiInfo.JigyoShumoku, ")
            .Append("	M_CmmKomonsakiInfo.HomePageAddress, ")
            .Append("	M_CmmKomonsakiInfo.MailAddress, ")
            .Append("	M_CmmKomonsakiInfo.KanyoZeirishi, ")
            .Append("	M_CmmKomonsakiInfo.KanyoZeirishiTel, ")
            .Append("	M_CmmKomonsakiInfo.TantoshaID1, ")
            .Append("	M_CmmKomonsakiInfo.TantoshaName1, ")
            .Append("	M_CmmKomonsakiInfo.TantoshaID2, ")
            .Append("	M_CmmKomonsakiInfo.TantoshaName2, ")
            .Append("	M_CmmKomonsakiInfo.TantoshaID3, ")
            .Append("	M_CmmKomonsakiInfo.TantoshaName3, ")
            .Append("	M_CmmKomonsakiInfo.KanyoStartDate, ")
            .Append("	M_CmmKomonsakiInfo.KanyoEndDate, ")
            .Append("	M_CmmKomonsakiInfo.SetsuritsuDate, ")
            .Append("	M_CmmKomonsakiInfo.Kisu, ")
            .Append("	M_CmmKomonsakiInfo.FromKazeiKikan, ")
            .Append("	M_CmmKomonsakiInfo.ToKazeiKikan, ")
            .Append("	M_CmmKomonsakiInfo.ShimebiMonth, ")
            .Append("	M_CmmKomonsakiInfo.ShimebiDay, ")
            .Append("	M_CmmKomonsakiInfo.JigyoTsukisu, ")
            .Append("	M_CmmKomonsakiInfo.Shihonkin, ")
            .Append("	M_CmmKomonsakiInfo.ShihonTsumitatekin, ")
            .Append("	M_CmmKomonsakiInfo.HakkoKabusu, ")
            .Append("	M_CmmKomonsakiInfo.HakkozumiKabusu, ")
            .Append("	M_CmmKomonsakiInfo.Todofuken, ")
            .Append("	M_CmmKomonsakiInfo.TeishutsusakiZeimushoCode, ")
            .Append("	M_CmmKomonsakiInfo.TeishutsusakiZeimushoName, ")
            .Append("	M_CmmKomonsakiInfo.SeiriCode, ")
            .Append("	M_CmmKomonsakiInfo.TodofukenZeiJimushoCode, ")
            .Append("	M_CmmKomonsakiInfo.TodofukenZeiJimushoName, ")
            .Append("	M_CmmKomonsakiInfo.ShikuchosonYakubaCode, ")
            .Append("	M_CmmKomonsakiInfo.ShikuchosonYakubaName, ")
            .Append("	M_CmmKomonsakiInfo.AoiroshinkokuKbn, ")
            .Append("	M_CmmKomonsakiInfo.KazeiKbn, ")
            .Append("	M_CmmKomonsakiInfo.ShohizeiShoriHoho, ")
            .Append("	M_CmmKomonsakiInfo.ShirekojoAnbunKbn, ")
            .Append("	M_CmmKomonsakiInfo.ShohizeigakuHasuShori, ")
            .Append("	M_CmmKomonsakiInfo.JigyobunruiKbn, ")
            .Append("	M_CmmKomonsakiInfo.JigyoKbn1, ")
            .Append("	M_CmmKomonsakiInfo.JigyoName1, ")
            .Append("	M_CmmKomonsakiInfo.JigyoKbn2, ")
            .Append("	M_CmmKomonsakiInfo.JigyoName2, ")
            .Append("	M_CmmKomonsakiInfo.JigyoKbn3, ")
            .Append("	M_CmmKomonsakiInfo.JigyoName3, ")
            .Append("	M_CmmKomonsakiInfo.JigyoKbn4, ")
            .Append("	M_CmmKomonsakiInfo.JigyoName4, ")
            .Append("	M_CmmKomonsakiInfo.JigyoKbn5, ")
            .Append("	M_CmmKomonsakiInfo.JigyoName5, ")
            .Append("	M_CmmKomonsakiInfo.ItemName1, ")
            .Append("	M_CmmKomonsakiInfo.ItemNaiyo1, ")
            .Append("	M_CmmKomonsakiInfo.ItemName2, ")
            .Append("	M_CmmKomonsakiInfo.ItemNaiyo2, ")
            .Append("	M_CmmKomonsakiInfo.ItemName3, ")
            .Append("	M_CmmKomonsakiInfo.ItemNaiyo3, ")
            .Append("	M_CmmKomonsakiInfo.ItemName4, ")
            .Append("	M_CmmKomonsakiInfo.ItemNaiyo4, ")
            .Append("	M_CmmKomonsakiInfo.ItemName5, ")
            .Append("	M_CmmKomonsakiInfo.ItemNaiyo5, ")
            .Append("	M_CmmKomonsakiInfo.ItemName6, ")
            .Append("	M_CmmKomonsakiInfo.ItemNaiyo6, ")
            .Append("	M_CmmKomonsakiInfo.NewYearsDayAddress1, ")
            .Append("	M_CmmKomonsakiInfo.NewYearsDayAddress2, ")
            .Append("	M_CmmKomonsakiInfo.ShinkokushoShuruiKbn, ")
            .Append("	M_CmmKomonsakiInfo.AoiroSpecialKojoKbn, ")
            .Append("	M_CmmKomonsakiInfo.Birthday, ")
            .Append("	M_CmmKomonsakiInfo.Seibetsu, ")
            .Append("	M_CmmKomonsakiInfo.SetainushiName, ")
            .Append("	M_CmmKomonsakiInfo.Tsudukigara, ")
            .Append("	M_CmmKomonsakiInfo.KanyuGroupName, ")
            .Append("	M_CmmKomonsakiInfo.ShinkokushoSofuKbn, ")
            .Append("	M_CmmKomonsakiInfo.Zeirishiho30Jo, ")
            .Append("	M_CmmKomonsakiInfo.Zeirishiho33Jo2, ")
            .Append("	M_CmmKomonsakiInfo.RowVersion, ")
            .Append("	M_CmmKomonsakiInfo.LastUpdateUserID, ")
            .Append("	M_CmmKomonsakiInfo.LastUpdateTime ")
            .Append("FROM ")
            ' The inner join keeps only info rows that have a M_CmmKomonsakiShoriKbn row with the
            ' same JimushoID and NaibuID. If several such rows pass the filters, the info row
            ' appears once for each of them.
            .Append("       M_CmmKomonsakiInfo INNER JOIN M_CmmKomonsakiShoriKbn ON  ")
            .Append("       M_CmmKomonsakiInfo.JimushoID = M_CmmKomonsakiShoriKbn.JimushoID AND  ")
            .Append("       M_CmmKomonsakiInfo.NaibuID = M_CmmKomonsakiShoriKbn.NaibuID ")
            .Append("WHERE ")
            .Append("       (M_CmmKomonsakiInfo.JimushoID = @JimushoID) AND ")
            .Append("       (M_CmmKomonsakiInfo.KomonsakiID = @KomonsakiID) AND ")
            .Append("       (M_CmmKomonsakiShoriKbn.SubSystemID = @SubSystemID) AND ")
            .Append("       (M_CmmKomonsakiShoriKbn.SubSystemUseFlg = @SubSystemUseFlg) AND ")
            .Append("       (M_CmmKomonsakiInfo.HojinKojinKbn = @HojinKojinKbn) AND ")
            ' Only the year is compared: YEAR() of the ShoriKbn column against the integer
            ' fromJigyoNendo.Year. So a fromJigyoNendo in year N matches any ShoriKbn row whose
            ' FromJigyoNendo falls anywhere in year N, whatever its month or day.
            .Append("       (YEAR(M_CmmKomonsakiShoriKbn.FromJigyoNendo) = @FromJigyoNendo) ")
        End With
        ' The order of Add calls does not have to follow the SQL, because each value is matched to
        ' the text by its @ name.
        cprms = New DacBase.ParameterCollection
        With cprms
            .Add("@JimushoID", jimushoID)
            ' The fixed filters are bound as parameters here: SubSystemID is the literal "Koj",
            ' and SubSystemUseFlg and HojinKojinKbn are Boolean True. The four-argument overload
            ' below writes the same three filters directly into its SQL text.
            .Add("@SubSystemID", "Koj")
            .Add("@SubSystemUseFlg", True)
            .Add("@HojinKojinKbn", True)
            .Add("@KomonsakiID", komonsakiID)
            ' Year yields an Integer, so a fromJigyoNendo in year N binds the integer N, which is
            ' compared with the integer result of YEAR() in the WHERE clause.
            .Add("@FromJigyoNendo", fromJigyoNendo.Year)
        End With

        ' Same connection choice as the other selects. The result table is built by
        ' GetCmmKomonsakiInfo, but only the columns listed above are selected.
        If con Is Nothing Then
            Return Me.ExecSelect(sql.ToString, cprms, AddressOf Me.GetCmmKomonsakiInfo, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, cprms, AddressOf Me.GetCmmKomonsakiInfo, dataVersion)
        End If
    End Function
    ''' <summary>
    ''' 自事業者連結所得税の情報データセットを取得する。
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="aoiroShinkokuKbn"></param>
    ''' <param name="parentNaibuID"></param>
    ''' <param name="fromJigyoNendo"></param>
    ''' <param name="toJigyoNendo"></param>
    ''' <param name="dataShurui"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo( _
                       ByVal jimushoID As String, _
                       ByVal naibuID As Integer, _
                       ByVal aoiroShinkokuKbn As Boolean, _
                       ByVal parentNaibuID As Integer, _
                       ByVal fromJigyoNendo As Date, _
                       ByVal toJigyoNendo As Date, _
                       ByVal dataShurui As ShzCommon.DataShurui, _
                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                       Optional ByVal dataVersion As Integer = 0 _
                   ) As DataSet

        'コマンドパラメータオブジェクトを生成
        Dim cprms As DacBase.ParameterCollection

        'SQL文の生成
        Dim sql As New Text.StringBuilder

        ' Builds a narrower query than the other overloads and returns at most one row because of
        ' TOP 1. The predicate (KI.ParentNaibuID = @NaibuID OR KI.NaibuID = @NaibuID) lets two
        ' kinds of row qualify: the row whose own NaibuID is naibuID, and rows recorded with
        ' naibuID as their parent.
        With sql
            'SELECT句生成
            .Append(" SELECT TOP 1 ")
            ' Only these twelve columns are selected, so a caller reading, for example, Address1
            ' or RowVersion from this result will not find those columns.
            .Append("     KI.JimushoID, ")
            .Append("     KI.NaibuID, ")
            .Append("     KI.KomonsakiID, ")
            .Append("     KI.KomonsakiName, ")
            .Append("     KI.HojinKojinKbn, ")
            .Append("     KI.FukusuJigyoKbn, ")
            .Append("     KI.ParentKbn, ")
            .Append("     KI.ParentNaibuID, ")
            .Append("     KI.FromJigyoNendo, ")
            .Append("     KI.ToJigyoNendo, ")
            .Append("     KI.AoiroShinkokuKbn, ")
            .Append("     KI.ShinkokushoShuruiKbn ")

            ' FROM句生成
            .Append(" FROM ")
            ' The KI and KSK aliases shorten the qualifiers. HojinKojinKbn = 1, SubSystemID =
            ' 'Koj' and SubSystemUseFlg = 1 are written into the text here, whereas the previous
            ' overload binds the same restrictions as parameters.
            .Append("     M_CmmKomonsakiInfo AS KI INNER JOIN M_CmmKomonsakiShoriKbn AS KSK ON KI.JimushoID = KSK.JimushoID AND KI.NaibuID = KSK.NaibuID ")

            ' WHERE句生成
            .Append(" WHERE ")
            ' -- 法人/個人区分
            .Append("     KI.HojinKojinKbn = 1 AND ")
            ' -- サブシステム識別
            .Append("     KSK.SubSystemID = 'Koj' AND ")
            ' -- サブシステム使用フラグ
            .Append("     KSK.SubSystemUseFlg = 1 AND ")
            ' -- 事務所ID
            .Append("     KI.JimushoID = @JimushoID AND ")
            ' -- データバージョン
            .Append("     KSK.DataVersion = @DataVersion AND ")
            ' -- 青色申告区分
            .Append("     KI.AoiroShinkokuKbn = @AoiroShinkokuKbn AND ")
            ' -- 事業年度(開始)
            .Append("     KI.FromJigyoNendo = @FromJigyoNendo AND ")
            ' -- 事業年度(終了)
            .Append("     KI.ToJigyoNendo = @ToJigyoNendo AND ")
            ' -- 内部ID/連結情報の親となる内部ID
            .Append("     (KI.ParentNaibuID = @NaibuID OR KI.NaibuID = @NaibuID) AND ")

            ' Every WHERE line above ends in AND, so the predicate appended here closes the
            ' clause. Each case adds one parenthesized OR list of ShinkokushoShuruiKbn codes. The
            ' codes are fixed literals formatted into the text, not caller input, and the quotes
            ' make them compare as strings.
            Select Case dataShurui

                ' The first case accepts codes 0, 2, 4 and 6; for example, a row with
                ' ShinkokushoShuruiKbn '4' is kept and one with '1' is dropped.
                Case ShzCommon.DataShurui._0_申告_Ver1
                    .AppendFormat(" (KI.ShinkokushoShuruiKbn = '{0}' OR KI.ShinkokushoShuruiKbn = '{1}' OR KI.ShinkokushoShuruiKbn = '{2}' OR KI.ShinkokushoShuruiKbn = '{3}') ", _
                                   "0", "2", _
                                   "4", "6")

                ' The second case accepts codes 1 and 5.
                Case ShzCommon.DataShurui._1_決算_Ver1
                    .AppendFormat(" (KI.ShinkokushoShuruiKbn = '{0}' OR KI.ShinkokushoShuruiKbn = '{1}') ", _
                                   "1", "5")
                ' The third case accepts codes 3 and 7. Across the three cases, each code from 0
                ' to 7 appears in exactly one list.
                Case ShzCommon.DataShurui._2_中間_Ver1
                    .AppendFormat(" (KI.ShinkokushoShuruiKbn = '{0}' OR KI.ShinkokushoShuruiKbn = '{1}') ", _
                              "3", "7")
            End Select

            ' With TOP 1, ordering by KomonsakiID picks the qualifying row with the smallest
            ' KomonsakiID. For example, if both the parent row and a child row pass, whichever has
            ' the lower KomonsakiID is returned, not necessarily the parent.
            .Append(" ORDER BY ")
            .Append("     KI.KomonsakiID ")

        End With

        ' Every @ name that appears in the SQL text above is bound here: JimushoID, NaibuID,
        ' DataVersion, AoiroShinkokuKbn, FromJigyoNendo and ToJigyoNendo.
        cprms = New DacBase.ParameterCollection
        With cprms
            .Add("@JimushoID", jimushoID)
            .Add("@NaibuID", naibuID)
            .Add("@ParentNaibuID", parentNaibuID)
            ' dataVersion has two roles. It filters KSK.DataVersion in the SQL and is also passed
            ' to ExecSelect below, so with the default 0 only ShoriKbn rows whose DataVersion is 0
            ' qualify.
            .Add("@DataVersion", dataVersion)
            .Add("@AoiroShinkokuKbn", aoiroShinkokuKbn)
            ' Unlike the previous overload, the whole Date values are bound, so KI.FromJigyoNendo
            ' and KI.ToJigyoNendo must equal them as full values, not just by year.
            .Add("@FromJigyoNendo", fromJigyoNendo)
            .Add("@ToJigyoNendo", toJigyoNendo)
        End With

        ' Same connection choice as the other selects; the one-row result still goes into the
        ' table created by GetCmmKomonsakiInfo.
        If con Is Nothing Then
            Return Me.ExecSelect(sql.ToString, cprms, AddressOf Me.GetCmmKomonsakiInfo, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, cprms, AddressOf Me.GetCmmKomonsakiInfo, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' Satisfies ShzDacInterface.DeleteInfo without touching the database. No row is removed, and 0
    ''' is returned for any arguments, so a caller counting affected rows sees nothing deleted.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0 _
                    ) As Integer Implements ShzDacInterface.DeleteInfo

        ' 処理なし

        Return 0

    End Function


    ''' <summary>
    ''' The DataSet form of DeleteInfo behaves the same way: ds, con, trans and DataVersion are not
    ''' read, and the result is 0.
    ''' </summary>
    Public Function DeleteInfo(ByVal ds As DataSet, _
                        Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                        Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0 _
                    ) As Integer Implements ShzDacInterface.DeleteInfo

        ' 処理なし

        Return 0

    End Function

    ''' <summary>
    ''' Satisfies ShzDacInterface.InsertInfo, but the rows in ds are not written to
    ''' M_CmmKomonsakiInfo by this class, and 0 is returned whatever is passed.
    ''' </summary>
    Public Function InsertInfo( _
         ByVal jimushoID As String, _
         ByVal naibuID As Integer, _
         ByVal ds As DataSet, _
         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing _
         , Optional ByVal dataVersion As Integer = 0 _
     ) As Integer Implements ShzDacInterface.InsertInfo

        ' 処理なし

        Return 0

    End Function

#End Region
    ''' <summary>
    ''' 項目情報データセットの生成クラスを返す関数（DB中間テーブル用）
    ''' </summary>
    ''' <returns>データセットを返す</returns>
    ''' <remarks></remarks>
    Private Function GetCmmKomonsakiInfo() As DataSet
        ' Runs each time a select hands this method to ExecSelect as a delegate. A new DataSet is
        ' created on every call, so results of separate selects never share a DataSet or table
        ' object.
        Try

            'DataSetを返す関数
            Dim rDs As New DataSet

            ' The single table is named M_CmmKomonsakiInfo to match the source table. No columns,
            ' keys or constraints are declared here, so the table has no schema of its own.
            rDs.Tables.Add("M_CmmKomonsakiInfo")

            ' The DataSet goes back to the caller, ExecSelect, which holds the only reference
            ' created here.
            Return rDs

        Catch ex As Exception
            ' Any exception raised while building the DataSet is passed on to the caller; nothing
            ' here recovers from it.
            Throw ex
        End Try
    End Function

End Class
