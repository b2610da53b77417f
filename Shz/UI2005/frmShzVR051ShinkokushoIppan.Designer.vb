Partial Class frmShzVR051ShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR051ShinkokushoIppan))
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.pnlTsuchiKiboKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.chkTsuchiKiboKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.pnlZeirishiho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtZeirishiho33Jo2Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor
        Me.txtZeirishiho30JoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblZeirishiho30Jo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeirishiho30Jo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeirishiho33Jo2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeirishiho33Jo2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlZeirishiOin = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblZeirishiTel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtZeirishiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor
        Me.txtZeirishiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtJimushoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.lblZeirishiTel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeirishi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeirishi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine105 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlZeimushoShoriran = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblZeimushoShoriran = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine85 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblMimotoKakunin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMimotoKakunin11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninShiyorui12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninShiyorui13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninShiyorui11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMimotoKakunin1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShoryakuDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTsushinHidukeran1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokuDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSodan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSodan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKyokuShitei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShido2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokuKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKyokuShitei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChoShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShido1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokuDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlRangaiUpper = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtRangaiUpper2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblRangaiUpper2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtRangaiUpper1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblRangaiUpper1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlRangaiLower = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtRangaiLower2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblRangaiLower2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtRangaiLower1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblRangaiLower1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlNozeiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDaihyoshaName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtYago = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtYagoFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.lblYago2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYago3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtNozeichiYubin = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultMaskedEdit
        Me.lblNozeichiAddressFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblZipCodeKigo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtNozeichiAddressFurigana2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtNozeichiAddressFurigana1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.lblNozeichiTel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtNozeichiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor
        Me.lblKojinNumberStatus = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtHojinNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblHojinKojinNumberFuyou = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinHojinNumber3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinHojinNumber3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinHojinNumber1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDaihyoshaName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtDaihyoshaFrigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDaihyoshaName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDaihyoshaName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinHojinNumber2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optNozeichiAddressInyoMotoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optNozeichiAddressInyoMotoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtNozeichiAddress2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtNozeichiAddress1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtZeimuShochoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblYago1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNozeichiTel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNozeichi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNozeichi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeimuShochoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlNengappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtToChukanShinkokuKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtFromChukanShinkokuKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtToKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtFromKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.cboShinkokushoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lblChukanShinkokuKikan3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChukanShinkokuKikan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChukanShinkokuKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblToChukanShinkokuKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromChukanShinkokuKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokushoTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblToKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokushoTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlLeft1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblChihoShohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine86 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtIppanKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblIppanKingaku23x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblIppanKingaku23x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku23x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku22x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblIppanKingaku22x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku22x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku25No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.txtIppanKingaku18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtIppanKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtIppanKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblIppanKingaku24No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblIppanKingaku25x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku24x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShuseiShinkoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku23No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.txtIppanKingaku23No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku22No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblIppanKingaku21No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblIppanKingaku21x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku20No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku19No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku20x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku19x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku18No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku17No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku18x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku17x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizeiKazeihyojun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblIppanKingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtIppanKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblIppanKingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku15x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiuriageWariai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShuseiShinkoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKeta = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojogaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtIppanKingaku21No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtIppanKingaku22No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtIppanKingaku24No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtIppanKingaku25No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine99 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine95 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine93 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine92 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine91 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine90 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine88 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine87 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine79 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNiwaritokureiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtYubinkyokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblBangoSpace = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYubinkyokuName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKozaDoiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.chkKozaDoiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlKojoZeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.optNiwaritokureiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKoujoZeigakuCalc2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKoujoZeigakuCalc1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKoujoZeigakuCalc3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.chkTokureiYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkTokureiMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.pnlkGenkinShugi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.chkGenkinShugiYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkGenkinShugiMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.pnlKojiShinkoKijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.chkKojiShinkoKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkKojiShinkoKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.pnlNobebaraiKijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.chkNobebaraiKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkNobebaraiKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.lblKijunkikanKazeiuriage1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKijunkikanKazeiuriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.pnlKappuKijun = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.chkKappuKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkKappuKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.lblKijunkikanKazeiuriage2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl5Over95Under2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl5Over95Under1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokurei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokurei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboBankName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lblIgai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl5Over95Under3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboYokinName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lblKampuKinyu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKampuKinyu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKampuKinyu3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYokinNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYubinkyokuName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtYokinNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtYokinNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblHaifun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKozaBango = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKozaBango = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYokinName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboShitenKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.txtShitenName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.cboBankKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lblSankoJiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGenkinShugi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojiShinkoKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNobebaraiKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFukijiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokurei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGenkinShugi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojiShinkoKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNobebaraiKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKappuKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKappuKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlLeft2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine94 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku26No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.txtIppanKingaku26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku26x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlMain.SuspendLayout()
        Me.pnlTsuchiKiboKbn.SuspendLayout()
        CType(Me.chkTsuchiKiboKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeirishiho.SuspendLayout()
        CType(Me.txtZeirishiho33Jo2Kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeirishiho30JoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeirishiOin.SuspendLayout()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeimushoShoriran.SuspendLayout()
        Me.pnlRangaiUpper.SuspendLayout()
        CType(Me.txtRangaiUpper2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRangaiUpper1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRangaiLower.SuspendLayout()
        CType(Me.txtRangaiLower2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRangaiLower1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNozeiInfo.SuspendLayout()
        CType(Me.txtYago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYagoFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiYubin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiAddressFurigana2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiAddressFurigana1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaFrigana, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNozeichiAddressInyoMoto.SuspendLayout()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtYubinkyokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKozaDoiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKojoZeigaku.SuspendLayout()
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
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        Me.pnlMain.Controls.Add(Me.pnlTsuchiKiboKbn)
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
        'pnlTsuchiKiboKbn
        '
        Me.pnlTsuchiKiboKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine60)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine80)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine59)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.JalnorexLine62)
        Me.pnlTsuchiKiboKbn.Controls.Add(Me.chkTsuchiKiboKbn)
        Me.pnlTsuchiKiboKbn.Location = New System.Drawing.Point(508, 1349)
        Me.pnlTsuchiKiboKbn.Name = "pnlTsuchiKiboKbn"
        Me.pnlTsuchiKiboKbn.Size = New System.Drawing.Size(303, 56)
        Me.pnlTsuchiKiboKbn.TabIndex = 12
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine60.LineWidth = 3
        Me.JalnorexLine60.Location = New System.Drawing.Point(2, 52)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(298, 3)
        Me.JalnorexLine60.TabIndex = 1473
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine80.LineWidth = 3
        Me.JalnorexLine80.Location = New System.Drawing.Point(2, 2)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(298, 3)
        Me.JalnorexLine80.TabIndex = 1472
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Viertical
        Me.JalnorexLine59.LineWidth = 3
        Me.JalnorexLine59.Location = New System.Drawing.Point(300, 2)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(3, 53)
        Me.JalnorexLine59.TabIndex = 1471
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Viertical
        Me.JalnorexLine62.LineWidth = 3
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(3, 53)
        Me.JalnorexLine62.TabIndex = 1470
        Me.JalnorexLine62.TabStop = False
        '
        'chkTsuchiKiboKbn
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.FontData.SizeInPoints = 11.0!
        Appearance27.TextVAlignAsString = "Top"
        Me.chkTsuchiKiboKbn.Appearance = Appearance27
        Me.chkTsuchiKiboKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTsuchiKiboKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTsuchiKiboKbn.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkTsuchiKiboKbn.Location = New System.Drawing.Point(15, 14)
        Me.chkTsuchiKiboKbn.Name = "chkTsuchiKiboKbn"
        Me.chkTsuchiKiboKbn.Size = New System.Drawing.Size(277, 30)
        Me.chkTsuchiKiboKbn.TabIndex = 0
        Me.chkTsuchiKiboKbn.Text = "還付金振込に係る通知について、e-Taxによる通知を希望する"
        '
        'pnlZeirishiho
        '
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine26)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine20)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine18)
        Me.pnlZeirishiho.Controls.Add(Me.txtZeirishiho33Jo2Kbn)
        Me.pnlZeirishiho.Controls.Add(Me.txtZeirishiho30JoKbn)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine54)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho30Jo2)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho30Jo1)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho33Jo2x2)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho33Jo2x1)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine21)
        Me.pnlZeirishiho.Location = New System.Drawing.Point(429, 1308)
        Me.pnlZeirishiho.Name = "pnlZeirishiho"
        Me.pnlZeirishiho.Size = New System.Drawing.Size(388, 39)
        Me.pnlZeirishiho.TabIndex = 10
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Viertical
        Me.JalnorexLine26.LineWidth = 3
        Me.JalnorexLine26.Location = New System.Drawing.Point(379, 4)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(3, 31)
        Me.JalnorexLine26.TabIndex = 862
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine20.LineWidth = 3
        Me.JalnorexLine20.Location = New System.Drawing.Point(4, 3)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(376, 3)
        Me.JalnorexLine20.TabIndex = 1240
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(5, 33)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(377, 2)
        Me.JalnorexLine18.TabIndex = 862
        Me.JalnorexLine18.TabStop = False
        '
        'txtZeirishiho33Jo2Kbn
        '
        Me.txtZeirishiho33Jo2Kbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeirishiho33Jo2Kbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho33Jo2Kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtZeirishiho33Jo2Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtZeirishiho33Jo2Kbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeirishiho33Jo2Kbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "False", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "True", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.txtZeirishiho33Jo2Kbn.Location = New System.Drawing.Point(326, 5)
        Me.txtZeirishiho33Jo2Kbn.Name = "txtZeirishiho33Jo2Kbn"
        Me.txtZeirishiho33Jo2Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePrevControl})
        Me.txtZeirishiho33Jo2Kbn.Size = New System.Drawing.Size(54, 29)
        Me.txtZeirishiho33Jo2Kbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho33Jo2Kbn.TabIndex = 1
        Me.txtZeirishiho33Jo2Kbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeirishiho33Jo2Kbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeirishiho33Jo2Kbn.Value = ""
        '
        'txtZeirishiho30JoKbn
        '
        Me.txtZeirishiho30JoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeirishiho30JoKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho30JoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtZeirishiho30JoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtZeirishiho30JoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeirishiho30JoKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "False", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "True", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.txtZeirishiho30JoKbn.Location = New System.Drawing.Point(142, 5)
        Me.txtZeirishiho30JoKbn.Name = "txtZeirishiho30JoKbn"
        Me.txtZeirishiho30JoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePrevControl})
        Me.txtZeirishiho30JoKbn.Size = New System.Drawing.Size(54, 29)
        Me.txtZeirishiho30JoKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho30JoKbn.TabIndex = 0
        Me.txtZeirishiho30JoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeirishiho30JoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeirishiho30JoKbn.Value = ""
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Viertical
        Me.JalnorexLine54.LineWidth = 3
        Me.JalnorexLine54.Location = New System.Drawing.Point(3, 4)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(3, 31)
        Me.JalnorexLine54.TabIndex = 1341
        Me.JalnorexLine54.TabStop = False
        '
        'lblZeirishiho30Jo2
        '
        Appearance25.BorderColor = System.Drawing.Color.Black
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblZeirishiho30Jo2.Appearance = Appearance25
        Me.lblZeirishiho30Jo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiho30Jo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiho30Jo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblZeirishiho30Jo2.JustifyFull = True
        Me.lblZeirishiho30Jo2.JustifyPaddingLeft = 10
        Me.lblZeirishiho30Jo2.JustifyPaddingRight = 10
        Me.lblZeirishiho30Jo2.Location = New System.Drawing.Point(5, 18)
        Me.lblZeirishiho30Jo2.Name = "lblZeirishiho30Jo2"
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
    End Sub

End Class
