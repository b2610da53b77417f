Imports System.Drawing
Partial Class frmShzVR051ShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナーで必要です。"

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。

    ''' <summary>
    ''' デザイナ サポートに必要なメソッドです。 
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim chkTsuchiKiboKbn_Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblZeirishiTel2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblZeirishiTel1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblZeirishi2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlTsuchiKiboKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkTsuchiKiboKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLine82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine78 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlZeirishiOin = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblZeirishiTel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtZeirishiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor()
        Me.txtZeirishiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtJimushoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.lblZeirishiTel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine105 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlRangaiLower = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtRangaiLower2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblRangaiLower2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtRangaiLower1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblRangaiLower1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlZeirishiho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine74 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine73 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtZeirishiho33Jo2Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor()
        Me.txtZeirishiho30JoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor()
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblZeirishiho30Jo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishiho30Jo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishiho33Jo2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishiho33Jo2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine75 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTitle4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlZeimushoShoriran = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine102 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKakuninShiyorui23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuninShiyorui22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuninShiyorui21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine100 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine88 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine86 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine85 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine76 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblMimotoKakunin11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMimotoKakunin1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMimotoKakunin2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSodan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSodan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTsushinHidukeran1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKyokuShitei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChoShitei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShido2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokuKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKyokuShitei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChoShitei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShido1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokuDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeimushoShoriran = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlRangaiUpper = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtRangaiUpper2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblRangaiUpper2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtRangaiUpper1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblRangaiUpper1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlNozeiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDaihyoshaName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYago3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtNozeichiYubin = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultMaskedEdit()
        Me.lblNozeichiAddressFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine90 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNozeichiAddressFurigana1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.lblZipCodeKigo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNozeichiAddressFurigana2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.lblNozeichiTel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtNozeichiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor()
        Me.lblKojinNumberStatus = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtHojinNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblHojinKojinNumberFuyou = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojinHojinNumber2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojinHojinNumber12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojinHojinNumber11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojinHojinNumber1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNozeichiAddressInyoMotoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNozeichiAddressInyoMotoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtNozeichiAddress2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtDaihyoshaName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtDaihyoshaFrigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtYago = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtYagoFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtNozeichiAddress1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtZeimuShochoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDaihyoshaName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDaihyoshaName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYago2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYago1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNozeichiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNozeichi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNozeichi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeimuShochoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlNengappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtToChukanShinkokuKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtFromChukanShinkokuKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtToKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtFromKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.cboShinkokushoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblChukanShinkokuKikan3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChukanShinkokuKikan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChukanShinkokuKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToChukanShinkokuKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromChukanShinkokuKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokushoTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokushoTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine106 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine107 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine108 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine109 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine110 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine111 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine103 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine91 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine99 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine87 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.chkNiwaritokureiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKozaDoiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.chkKozaDoiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlKojiShinkoKijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkKojiShinkoKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkKojiShinkoKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.pnlTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkTokureiYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkTokureiMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.pnlGenkinShugi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkGenkinShugiYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkGenkinShugiMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblHaifun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYokinNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtYokinNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.pnlNobebaraiKijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkNobebaraiKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkNobebaraiKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.txtYokinNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.pnlKappuKijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkKappuKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkKappuKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblYokinNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTokureiMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTokureiYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage6Rate = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTokurei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTokurei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboBankName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblYubinkyokuName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboYokinName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblYokinName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtShitenName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.cboShitenKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboBankKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiUriage5Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblSenYen5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage4Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblSenYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage3Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblSenYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage2Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblSenYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage6Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblSenYen6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage1Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblSenYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKozaBango = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKampuKinyu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKampuKinyu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKampuKinyu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtYubinkyokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblYubinkyokuName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKojiShinkoKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNobebaraiKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTokureitekiyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriage6Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage5Rate = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriage5Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage4Rate = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriage4Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage3Rate = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriage3Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage2Rate = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriage2Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriage1Rate = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriage1Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblUriageWariai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTani = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKozaBango = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSankoJiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGenkinShugi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFukijiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGenkinShugi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojiShinkoKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNobebaraiKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKappuKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKappuKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTokurei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.chkTokureitekiyoMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkTokureitekiyoYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblTokureitekiyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlLeft1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblChihoShohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKaniKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKaniKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKaniKingaku22x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKaniKingaku22x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku23x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKaniKingaku23x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku23x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKaniKingaku22x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKaniKingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKaniKingaku18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKaniKingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKaniKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKaniKingaku23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKaniKingaku20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKaniKingaku22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKaniKingaku25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKaniKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKaniKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKaniKingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku15x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKaniKingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKaniKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKaniKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKaniKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKaniKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKaniKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblIppanKingaku25No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblIppanKingaku24No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKaniKingaku25x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku24x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKaniKingaku24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblShuseiShinkoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku23No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku22No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblIppanKingaku21No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKaniKingaku21x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku20No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKaniKingaku19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblIppanKingaku19No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKaniKingaku20x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku19x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku18No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku17No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKaniKingaku18x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku17x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChihoShohizeiKazeihyojun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKaniKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblIppanKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShuseiShinkoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKeta = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKaniKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKaniKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKaniKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKaniKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblIppanKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKaniKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblIppanKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojozeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKaniKingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlLeft2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine104 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku26No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine77 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKaniKingaku26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKaniKingaku26x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.pnlMain.SuspendLayout()
        Me.pnlTsuchiKiboKbn.SuspendLayout()
        CType(Me.chkTsuchiKiboKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeirishiOin.SuspendLayout()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRangaiLower.SuspendLayout()
        CType(Me.txtRangaiLower2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRangaiLower1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeirishiho.SuspendLayout()
        CType(Me.txtZeirishiho33Jo2Kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeirishiho30JoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeimushoShoriran.SuspendLayout()
        Me.pnlRangaiUpper.SuspendLayout()
        CType(Me.txtRangaiUpper2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRangaiUpper1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNozeiInfo.SuspendLayout()
        CType(Me.txtNozeichiYubin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiAddressFurigana1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiAddressFurigana2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNozeichiAddressInyoMoto.SuspendLayout()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaFrigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYagoFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeimuShochoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNengappi.SuspendLayout()
        CType(Me.cboShinkokushoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.chkNiwaritokureiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKozaDoiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKojiShinkoKijun.SuspendLayout()
        CType(Me.chkKojiShinkoKijunYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKojiShinkoKijunMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTokurei.SuspendLayout()
        CType(Me.chkTokureiYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTokureiMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGenkinShugi.SuspendLayout()
        CType(Me.chkGenkinShugiYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGenkinShugiMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokinNo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNobebaraiKijun.SuspendLayout()
        CType(Me.chkNobebaraiKijunYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNobebaraiKijunMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokinNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKappuKijun.SuspendLayout()
        CType(Me.chkKappuKijunYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKappuKijunMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage6Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboYokinName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShitenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShitenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBankKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage5Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage4Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage3Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage2Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage6Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage1Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKozaBango, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYubinkyokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage5Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage4Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage3Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage2Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage1Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTokureitekiyoMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTokureitekiyoYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft1.SuspendLayout()
        CType(Me.txtKaniKingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaniKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft2.SuspendLayout()
        CType(Me.txtKaniKingaku26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 1
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.pnlTsuchiKiboKbn)
        Me.pnlMain.Controls.Add(Me.pnlZeirishiOin)
        Me.pnlMain.Controls.Add(Me.pnlRangaiLower)
        Me.pnlMain.Controls.Add(Me.pnlZeirishiho)
        Me.pnlMain.Controls.Add(Me.lblTitle4)
        Me.pnlMain.Controls.Add(Me.lblTitle1)
        Me.pnlMain.Controls.Add(Me.pnlZeimushoShoriran)
        Me.pnlMain.Controls.Add(Me.pnlRangaiUpper)
        Me.pnlMain.Controls.Add(Me.pnlNozeiInfo)
        Me.pnlMain.Controls.Add(Me.pnlNengappi)
        Me.pnlMain.Controls.Add(Me.pnlRight)
        Me.pnlMain.Controls.Add(Me.pnlLeft1)
        Me.pnlMain.Controls.Add(Me.pnlLeft2)
        Me.pnlMain.Controls.Add(Me.lblTitle2)
        Me.pnlMain.Controls.Add(Me.lblTitle3)
        Me.pnlMain.Location = New System.Drawing.Point(8, 7)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(840, 503)
        Me.pnlMain.TabIndex = 0
        '
        'pnlTsuchiKiboKbn
        '
        Me.pnlTsuchiKiboKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.chkTsuchiKiboKbn)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine82)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine80)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine78)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine62)
        Me.pnlTsuchiKiboKbn.Location = New System.Drawing.Point(511, 1362)
        Me.pnlTsuchiKiboKbn.Name = "pnlTsuchiKiboKbn"
        Me.pnlTsuchiKiboKbn.Size = New System.Drawing.Size(298, 56)
        Me.pnlTsuchiKiboKbn.TabIndex = 13
        '
        'chkTsuchiKiboKbn
        '
        chkTsuchiKiboKbn_Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        chkTsuchiKiboKbn_Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        chkTsuchiKiboKbn_Appearance1.FontData.SizeInPoints = 11.0!
        chkTsuchiKiboKbn_Appearance1.TextHAlignAsString = "Left"
        chkTsuchiKiboKbn_Appearance1.TextVAlignAsString = "Middle"
        Me.chkTsuchiKiboKbn.Appearance = chkTsuchiKiboKbn_Appearance1
        Me.chkTsuchiKiboKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTsuchiKiboKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTsuchiKiboKbn.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkTsuchiKiboKbn.Location = New System.Drawing.Point(13, 14)
        Me.chkTsuchiKiboKbn.Name = "chkTsuchiKiboKbn"
        Me.chkTsuchiKiboKbn.Size = New System.Drawing.Size(277, 30)
        Me.chkTsuchiKiboKbn.TabIndex = 1473
        Me.chkTsuchiKiboKbn.Text = "還付金振込に係る通知について、e-Taxによる通知を希望する"
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine82.LineWidth = 3
        Me.JalnorexLine82.Location = New System.Drawing.Point(2, 52)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(295, 3)
        Me.JalnorexLine82.TabIndex = 1472
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine80.LineWidth = 3
        Me.JalnorexLine80.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(295, 3)
        Me.JalnorexLine80.TabIndex = 1471
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine78.LineWidth = 3
        Me.JalnorexLine78.Location = New System.Drawing.Point(294, 2)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(3, 52)
        Me.JalnorexLine78.TabIndex = 1470
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.LineWidth = 3
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(3, 53)
        Me.JalnorexLine62.TabIndex = 1469
        Me.JalnorexLine62.TabStop = False
        '
        'pnlZeirishiOin
        '
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishiTel2)
        Me.pnlZeirishiOin.Controls.Add(Me.txtZeirishiTel)
        Me.pnlZeirishiOin.Controls.Add(Me.txtZeirishiName)
        Me.pnlZeirishiOin.Controls.Add(Me.txtJimushoName)
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishiTel1)
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishi2)
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishi1)
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine81)
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine105)
        Me.pnlZeirishiOin.Location = New System.Drawing.Point(432, 1232)
        Me.pnlZeirishiOin.Name = "pnlZeirishiOin"
        Me.pnlZeirishiOin.Size = New System.Drawing.Size(382, 91)
        Me.pnlZeirishiOin.TabIndex = 10
        '
        'lblZeirishiTel2
        '
        lblZeirishiTel2_Appearance.TextHAlignAsString = "Center"
        lblZeirishiTel2_Appearance.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel2.Appearance = lblZeirishiTel2_Appearance
        Me.lblZeirishiTel2.AutoSize = True
        Me.lblZeirishiTel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel2.Location = New System.Drawing.Point(356, 63)
        Me.lblZeirishiTel2.Name = "lblZeirishiTel2"
        Me.lblZeirishiTel2.Size = New System.Drawing.Size(13, 17)
        Me.lblZeirishiTel2.TabIndex = 1495
        Me.lblZeirishiTel2.Text = ")"
        '
        'txtZeirishiTel
        '
        Me.txtZeirishiTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtZeirishiTel.IsOverWrite = False
        Me.txtZeirishiTel.Location = New System.Drawing.Point(201, 61)
        Me.txtZeirishiTel.Name = "txtZeirishiTel"
        Me.txtZeirishiTel.Size = New System.Drawing.Size(153, 20)
        Me.txtZeirishiTel.TabIndex = 2
        Me.txtZeirishiTel.Tel = ""
        Me.txtZeirishiTel.Tel1 = ""
        Me.txtZeirishiTel.Tel2 = ""
        Me.txtZeirishiTel.Tel3 = ""
        Me.txtZeirishiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiTel.Value = ""
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(34, 35)
        Me.txtZeirishiName.MaxHistoryCount = 0
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiName.Size = New System.Drawing.Size(332, 21)
        Me.txtZeirishiName.TabIndex = 1
        Me.txtZeirishiName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(34, 9)
        Me.txtJimushoName.MaxHistoryCount = 0
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(332, 21)
        Me.txtJimushoName.TabIndex = 0
        Me.txtJimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZeirishiTel1
        '
        lblZeirishiTel1_Appearance.TextHAlignAsString = "Center"
        lblZeirishiTel1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel1.Appearance = lblZeirishiTel1_Appearance
        Me.lblZeirishiTel1.AutoSize = True
        Me.lblZeirishiTel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel1.Location = New System.Drawing.Point(125, 63)
        Me.lblZeirishiTel1.Name = "lblZeirishiTel1"
        Me.lblZeirishiTel1.Size = New System.Drawing.Size(75, 17)
        Me.lblZeirishiTel1.TabIndex = 1218
        Me.lblZeirishiTel1.Text = "(電話番号"
        '
        'lblZeirishi2
        '
        lblZeirishi2_Appearance.BorderColor = System.Drawing.Color.Black
        lblZeirishi2_Appearance.TextHAlignAsString = "Center"
        lblZeirishi2_Appearance.TextVAlignAsString = "Middle"
        Me.lblZeirishi2.Appearance = lblZeirishi2_Appearance
        Me.lblZeirishi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishi2.JustifyPaddingLeft = 10
        Me.lblZeirishi2.JustifyPaddingRight = 10
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
    End Sub

#End Region

End Class
