Partial Class frmShz10PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerShinkokushoIppan))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlShinkokushoYoshiki2Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optShinkokushoYoshiki2Kbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optShinkokushoYoshiki2Kbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblShinkokushoYoshiki2Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShuturyokuYoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlTsuchiKiboKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTsuchiKiboKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.chkTsuchiKiboKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkNewCoronaKigenEnchoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlZeirishiho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtZeirishiho33Jo2Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor()
        Me.txtZeirishiho30JoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor()
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblZeirishiho30Jo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishiho30Jo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishiho33Jo2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishiho33Jo2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlZeirishiOin = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblZeirishiTel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtZeirishiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor()
        Me.txtZeirishiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtJimushoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.lblZeirishiTel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeirishi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine105 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlZeimushoShoriran = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblMimotoKakunin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.chkFurikaeKeizokuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblShidoDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMimotoKakunin12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMimotoKakunin11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuninShiyorui12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuninShiyorui13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuninShiyorui11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMimotoKakunin1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuninShiyorui1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShoryakuDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakunin2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakunin1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTsushinHidukeran1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtSeiriCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblSeiriCode2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokuDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSodan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSodan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShidoDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKyokuShitei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShido2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokuKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKyokuShitei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChoShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShido1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIchirenCode2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokuDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtYohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtShokan = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblSeiriCode1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShokan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIchirenCode1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeimushoShoriran = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlRangaiUpper = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtRangaiUpper2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblRangaiUpper2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtRangaiUpper1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblRangaiUpper1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlRangaiLower = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtRangaiLower2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblRangaiLower2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtRangaiLower1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblRangaiLower1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlNozeiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblNozeichiTel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtNozeichiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor()
        Me.lblKojinNumberStatus = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtHojinNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblHojinKojinNumberFuyou = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojinHojinNumber3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojinHojinNumber3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojinHojinNumber1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtDaihyoshaName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtDaihyoshaFrigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDaihyoshaName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDaihyoshaName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojinHojinNumber2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNozeichiAddressInyoMotoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNozeichiAddressInyoMotoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtNozeichiAddress2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtYago = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtYagoFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtNozeichiAddress1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.txtZeimuShochoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYago2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYago1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNozeichiTel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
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
        Me.lblShinkokushoTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinkokushoTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlLeft1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtIppanKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtIppanKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblIppanKingaku23x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblIppanKingaku23x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku23x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku22x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblIppanKingaku22x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku22x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku25No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.txtIppanKingaku18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtIppanKingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtIppanKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtIppanKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtIppanKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku24No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblBango24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku25x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku24x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShuseiShinkoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku23No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblBango22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtIppanKingaku23No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku22No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblBango21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku21No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblBango20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku21x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku20No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku19No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku20x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku19x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku18No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku17No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku18x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku17x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChihoShohizeiKazeihyojun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChihoShohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtIppanKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblBango15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtIppanKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblBango14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku15x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiuriageWariai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtIppanKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblIppanKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShuseiShinkoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKeta = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtIppanKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtIppanKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtIppanKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblBango7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtIppanKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblIppanKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtIppanKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblIppanKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.DeductionAmountLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIppanKingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtIppanKingaku21No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtIppanKingaku22No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtIppanKingaku24No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtIppanKingaku25No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblBangoSpace = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.AccountChangeLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.AccountChangeCheck = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.DeductionTaxPanel = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKoujoZeigakuCalc2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKoujoZeigakuCalc1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKoujoZeigakuCalc3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkTokureiYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkTokureiMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.pnlkGenkinShugi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkGenkinShugiYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkGenkinShugiMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.pnlKojiShinkoKijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkKojiShinkoKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkKojiShinkoKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.pnlNobebaraiKijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkNobebaraiKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkNobebaraiKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblKijunkikanKazeiuriage1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKijunkikanKazeiuriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.pnlKappuKijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkKappuKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkKappuKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblKijunkikanKazeiuriage2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Over95Under2Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Over95Under1Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTokurei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTokurei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.cboBankName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblIgai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Over95Under3Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboYokinName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblKampuKinyu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKampuKinyu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKampuKinyu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYokinNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYubinkyokuName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtYokinNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtYokinNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblHaifun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKozaBango = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblBango31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtYubinkyokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKozaBango = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYokinName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboShitenKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.txtShitenName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.cboBankKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblSankoJiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGenkinShugi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojiShinkoKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNobebaraiKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFukijiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTokurei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGenkinShugi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojiShinkoKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNobebaraiKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblBango26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKappuKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYubinkyokuName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKappuKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlLeft2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblIppanKingaku26No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblBango25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtIppanKingaku26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblIppanKingaku26x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlMain.SuspendLayout()
        Me.pnlShinkokushoYoshiki2Kbn.SuspendLayout()
        Me.pnlTsuchiKiboKbn.SuspendLayout()
        CType(Me.chkTsuchiKiboKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNewCoronaKigenEnchoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeirishiho.SuspendLayout()
        CType(Me.txtZeirishiho33Jo2Kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeirishiho30JoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeirishiOin.SuspendLayout()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeimushoShoriran.SuspendLayout()
        CType(Me.chkFurikaeKeizokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiriCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYohi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShokan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRangaiUpper.SuspendLayout()
        CType(Me.txtRangaiUpper2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRangaiUpper1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRangaiLower.SuspendLayout()
        CType(Me.txtRangaiLower2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRangaiLower1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNozeiInfo.SuspendLayout()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaFrigana, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNozeichiAddressInyoMoto.SuspendLayout()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYagoFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeimuShochoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNengappi.SuspendLayout()
        CType(Me.cboShinkokushoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft1.SuspendLayout()
        CType(Me.txtIppanKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIppanKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.AccountChangeCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DeductionTaxPanel.SuspendLayout()
        Me.pnlTokurei.SuspendLayout()
        CType(Me.chkTokureiYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTokureiMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlkGenkinShugi.SuspendLayout()
        CType(Me.chkGenkinShugiYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGenkinShugiMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKojiShinkoKijun.SuspendLayout()
        CType(Me.chkKojiShinkoKijunYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKojiShinkoKijunMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNobebaraiKijun.SuspendLayout()
        CType(Me.chkNobebaraiKijunYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNobebaraiKijunMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijunkikanKazeiuriage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKappuKijun.SuspendLayout()
        CType(Me.chkKappuKijunYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKappuKijunMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboYokinName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokinNo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokinNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKozaBango, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYubinkyokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShitenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShitenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBankKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLeft2.SuspendLayout()
        CType(Me.txtIppanKingaku26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 1
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 858
        Me.uclFixGuide.TabStop = False
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.pnlShinkokushoYoshiki2Kbn)
        Me.pnlMain.Controls.Add(Me.lblShuturyokuYoshiki)
        Me.pnlMain.Controls.Add(Me.pnlTsuchiKiboKbn)
        Me.pnlMain.Controls.Add(Me.chkNewCoronaKigenEnchoKbn)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.pnlZeirishiho)
        Me.pnlMain.Controls.Add(Me.lblTitle2)
        Me.pnlMain.Controls.Add(Me.lblTitle1)
        Me.pnlMain.Controls.Add(Me.pnlZeirishiOin)
        Me.pnlMain.Controls.Add(Me.pnlZeimushoShoriran)
        Me.pnlMain.Controls.Add(Me.pnlRangaiUpper)
        Me.pnlMain.Controls.Add(Me.pnlRangaiLower)
        Me.pnlMain.Controls.Add(Me.pnlNozeiInfo)
        Me.pnlMain.Controls.Add(Me.pnlNengappi)
        Me.pnlMain.Controls.Add(Me.pnlLeft1)
        Me.pnlMain.Controls.Add(Me.pnlRight)
        Me.pnlMain.Controls.Add(Me.pnlLeft2)
        Me.pnlMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlMain.Location = New System.Drawing.Point(3, 8)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(840, 500)
        Me.pnlMain.TabIndex = 0
        '
        'pnlShinkokushoYoshiki2Kbn
        '
        Me.pnlShinkokushoYoshiki2Kbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShinkokushoYoshiki2Kbn.Controls.Add(Me.optShinkokushoYoshiki2Kbn1)
        Me.pnlShinkokushoYoshiki2Kbn.Controls.Add(Me.optShinkokushoYoshiki2Kbn0)
        Me.pnlShinkokushoYoshiki2Kbn.Controls.Add(Me.lblShinkokushoYoshiki2Kbn)
        Me.pnlShinkokushoYoshiki2Kbn.Location = New System.Drawing.Point(16, 5)
        Me.pnlShinkokushoYoshiki2Kbn.Name = "pnlShinkokushoYoshiki2Kbn"
        Me.pnlShinkokushoYoshiki2Kbn.Size = New System.Drawing.Size(423, 29)
        Me.pnlShinkokushoYoshiki2Kbn.TabIndex = 1
        '
        'optShinkokushoYoshiki2Kbn1
        '
        Me.optShinkokushoYoshiki2Kbn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optShinkokushoYoshiki2Kbn1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokushoYoshiki2Kbn1.Location = New System.Drawing.Point(248, 6)
        Me.optShinkokushoYoshiki2Kbn1.Name = "optShinkokushoYoshiki2Kbn1"
        Me.optShinkokushoYoshiki2Kbn1.Size = New System.Drawing.Size(157, 20)
        Me.optShinkokushoYoshiki2Kbn1.TabIndex = 1
        Me.optShinkokushoYoshiki2Kbn1.Text = "令和4年4月改正様式"
        Me.optShinkokushoYoshiki2Kbn1.UseVisualStyleBackColor = False
        '
        'optShinkokushoYoshiki2Kbn0
        '
        Me.optShinkokushoYoshiki2Kbn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optShinkokushoYoshiki2Kbn0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShinkokushoYoshiki2Kbn0.Location = New System.Drawing.Point(88, 6)
        Me.optShinkokushoYoshiki2Kbn0.Name = "optShinkokushoYoshiki2Kbn0"
        Me.optShinkokushoYoshiki2Kbn0.Size = New System.Drawing.Size(157, 20)
        Me.optShinkokushoYoshiki2Kbn0.TabIndex = 0
        Me.optShinkokushoYoshiki2Kbn0.Text = "令和2年4月改正様式"
        Me.optShinkokushoYoshiki2Kbn0.UseVisualStyleBackColor = False
        '
        'lblShinkokushoYoshiki2Kbn
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShinkokushoYoshiki2Kbn.Appearance = Appearance3
        Me.lblShinkokushoYoshiki2Kbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokushoYoshiki2Kbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoYoshiki2Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoYoshiki2Kbn.JustifyPaddingLeft = 10
        Me.lblShinkokushoYoshiki2Kbn.JustifyPaddingRight = 10
        Me.lblShinkokushoYoshiki2Kbn.Location = New System.Drawing.Point(2, 6)
        Me.lblShinkokushoYoshiki2Kbn.Name = "lblShinkokushoYoshiki2Kbn"
        Me.lblShinkokushoYoshiki2Kbn.Size = New System.Drawing.Size(86, 20)
        Me.lblShinkokushoYoshiki2Kbn.TabIndex = 1222
        Me.lblShinkokushoYoshiki2Kbn.Text = "様式選択："
        '
        'lblShuturyokuYoshiki
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblShuturyokuYoshiki.Appearance = Appearance7
        Me.lblShuturyokuYoshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuturyokuYoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuturyokuYoshiki.JustifyPaddingLeft = 10
        Me.lblShuturyokuYoshiki.JustifyPaddingRight = 10
        Me.lblShuturyokuYoshiki.Location = New System.Drawing.Point(471, 5)
        Me.lblShuturyokuYoshiki.Name = "lblShuturyokuYoshiki"
        Me.lblShuturyokuYoshiki.Size = New System.Drawing.Size(315, 37)
        Me.lblShuturyokuYoshiki.TabIndex = 1823
        Me.lblShuturyokuYoshiki.Text = "以下の用紙が出力されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　第一表 令和四年四月一日以後終了課税期間分の用紙" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　第二表" & _
            " 令和四年四月一日以後終了課税期間分の用紙" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'pnlTsuchiKiboKbn
        '
        Me.pnlTsuchiKiboKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine60)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine80)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine59)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine62)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.lblTsuchiKiboKbn)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.chkTsuchiKiboKbn)
        Me.pnlTsuchiKiboKbn.Location = New System.Drawing.Point(508, 1319)
        Me.pnlTsuchiKiboKbn.Name = "pnlTsuchiKiboKbn"
        Me.pnlTsuchiKiboKbn.Size = New System.Drawing.Size(303, 56)
        Me.pnlTsuchiKiboKbn.TabIndex = 12
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.LineWidth = 3
        Me.JalnorexLine60.Location = New System.Drawing.Point(2, 52)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(298, 3)
        Me.JalnorexLine60.TabIndex = 1473
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine80.LineWidth = 3
        Me.JalnorexLine80.Location = New System.Drawing.Point(2, 2)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(298, 3)
        Me.JalnorexLine80.TabIndex = 1472
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine59.LineWidth = 3
        Me.JalnorexLine59.Location = New System.Drawing.Point(300, 2)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(3, 53)
        Me.JalnorexLine59.TabIndex = 1471
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine62.LineWidth = 3
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(3, 53)
        Me.JalnorexLine62.TabIndex = 1470
        Me.JalnorexLine62.TabStop = False
        '
        'lblTsuchiKiboKbn
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTsuchiKiboKbn.Appearance = Appearance8
        Me.lblTsuchiKiboKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsuchiKiboKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsuchiKiboKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuchiKiboKbn.JustifyFull = True
        Me.lblTsuchiKiboKbn.Location = New System.Drawing.Point(15, 40)
        Me.lblTsuchiKiboKbn.Name = "lblTsuchiKiboKbn"
        Me.lblTsuchiKiboKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTsuchiKiboKbn.Size = New System.Drawing.Size(277, 12)
        Me.lblTsuchiKiboKbn.TabIndex = 1468
        Me.lblTsuchiKiboKbn.Text = "※令和5年6月19日以降申告分のみ選択してください。"
        '
        'chkTsuchiKiboKbn
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance5.FontData.SizeInPoints = 11.0!
        Appearance5.TextVAlignAsString = "Top"
        Me.chkTsuchiKiboKbn.Appearance = Appearance5
        Me.chkTsuchiKiboKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTsuchiKiboKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTsuchiKiboKbn.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkTsuchiKiboKbn.Location = New System.Drawing.Point(15, 8)
        Me.chkTsuchiKiboKbn.Name = "chkTsuchiKiboKbn"
        Me.chkTsuchiKiboKbn.Size = New System.Drawing.Size(277, 30)
        Me.chkTsuchiKiboKbn.TabIndex = 0
        Me.chkTsuchiKiboKbn.Text = "還付金振込に係る通知について、e-Taxによる通知を希望する"
        '
        'chkNewCoronaKigenEnchoKbn
        '
        Appearance6.FontData.SizeInPoints = 11.0!
        Me.chkNewCoronaKigenEnchoKbn.Appearance = Appearance6
        Me.chkNewCoronaKigenEnchoKbn.Location = New System.Drawing.Point(571, 48)
        Me.chkNewCoronaKigenEnchoKbn.Name = "chkNewCoronaKigenEnchoKbn"
        Me.chkNewCoronaKigenEnchoKbn.Size = New System.Drawing.Size(225, 18)
        Me.chkNewCoronaKigenEnchoKbn.TabIndex = 0
        Me.chkNewCoronaKigenEnchoKbn.Text = "新型コロナによる期限延長申請"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FilledBox
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
    End Sub

End Class
