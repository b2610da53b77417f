Partial Public Class frmShzV272ShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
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
        Me.lblMimotoKakunin12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMimotoKakunin11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninShiyorui12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninShiyorui13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninShiyorui11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMimotoKakunin1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMimotoKakunin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninShiyorui1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShoryakuDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakunin2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTsushinHidukeran2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakunin1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTsushinHidukeran1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtSeiriCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblSeiriCode2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokuDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSodan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSodan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShidoDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShidoDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKyokuShitei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShido2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokuKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKyokuShitei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChoShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShido1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIchirenCode2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokuDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtYohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtShokan = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblSeiriCode1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShokan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIchirenCode1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeimushoShoriran = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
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
        Me.lblNozeichiTel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtNozeichiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor
        Me.lblKojinNumberStatus = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtHojinNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblHojinKojinNumberFuyou = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinHojinNumber3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinHojinNumber3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinHojinNumber1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDaihyoshaName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtDaihyoshaNameFrigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDaihyoshaName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDaihyoshaName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojinHojinNumber2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optNozeichiAddressInyoMotoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optNozeichiAddressInyoMotoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtNozeichiAddress2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtYago = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtYagoFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtNozeichiAddress1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtZeimuShochoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblYago2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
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
        Me.cboShinkokusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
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
        Me.lblIppanKingaku25x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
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
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku24x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblBango24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku25x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku24x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShuseiShinkoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku23x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblBango22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku23No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku22x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblBango21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku21x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblBango20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku21x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku20No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku19No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku20x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku19x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku18No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku17No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku18x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku17x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizeiKazeihyojun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblBango15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtIppanKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblBango14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku15x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiuriageWariai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShuseiShinkoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKeta = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblBango7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.DeductionAmountLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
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
        Me.chkTokuKazeiBepyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.lblTokuKazeiBepyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKijunkikanKazeiuriage1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKijunkikanKazeiuriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKijunkikanKazeiuriage2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.Ratio5Over95Under2Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.Ratio5Over95Under1Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokurei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokurei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtChihoShohizei6_3PKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtChihoShohizei4PKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtShohizei63PKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiHyojun63PKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtShohizei4PKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiHyojun4PKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtShohizei3PKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiHyojun3PKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiHyojungaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBangoSpace = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtChihoShohizeiBlankKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtShohizeiBlankKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiHyojunBlankKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtChihoShohizeiBlankKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiHyojunBlankKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.cboBankName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lbl1718Uchiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUchiwakeKbn63P = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUchiwakeKbn4P2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUchiwakeKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUchiwakeKbn63P1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUchiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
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
        Me.lblZeimushoSeiri2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeimushoSeiri3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYokinNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYubinkyokuName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeimushoSeiri1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtYokinNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtYokinNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblHaifun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKozaBango = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblBango31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.optKoujoZeigakuCalc3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.optKoujoZeigakuCalc2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.optKoujoZeigakuCalc1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.chkTokureiMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkTokureiYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkGenkinShugiMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkGenkinShugiYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkKojiShinkoKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkKojiShinkoKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkNobebaraiKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkNobebaraiKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.txtYubinkyokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKozaBango = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYokinName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboShitenKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.txtShitenName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.cboBankKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSenYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUchiwakeKbn3P = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUchiwakeKbn4P1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl12Uchiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSankoJiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGenkinShugi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojiShinkoKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNobebaraiKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFukijiko = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokurei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGenkinShugi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojiShinkoKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNobebaraiKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKappuKijun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblYubinkyokuName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.chkKappuKijunMuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkKappuKijunYuko = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.lblKappuKijun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlLeft2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblIppanKingaku26No = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblBango25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku26x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlMain.SuspendLayout()
        Me.pnlZeirishiOin.SuspendLayout()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZeimushoShoriran.SuspendLayout()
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
        CType(Me.txtDaihyoshaNameFrigana, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNozeichiAddressInyoMoto.SuspendLayout()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYagoFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeimuShochoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNengappi.SuspendLayout()
        CType(Me.cboShinkokusho, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.chkTokuKazeiBepyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKijunkikanKazeiuriage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShohizei6_3PKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShohizei4PKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizei63PKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiHyojun63PKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizei4PKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiHyojun4PKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizei3PKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiHyojun3PKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShohizeiBlankKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeiBlankKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiHyojunBlankKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoShohizeiBlankKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiHyojunBlankKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboYokinName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokinNo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokinNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKozaBango, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTokureiMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTokureiYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGenkinShugiMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGenkinShugiYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKojiShinkoKijunMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKojiShinkoKijunYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNobebaraiKijunMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNobebaraiKijunYuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYubinkyokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShitenKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShitenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBankKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKappuKijunMuko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKappuKijunYuko, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 858
        Me.uclFixGuide.TabStop = False
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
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
        Me.pnlMain.Location = New System.Drawing.Point(4, 8)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(840, 500)
        Me.pnlMain.TabIndex = 0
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
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine17)
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine105)
        Me.pnlZeirishiOin.Location = New System.Drawing.Point(429, 1156)
        Me.pnlZeirishiOin.Name = "pnlZeirishiOin"
        Me.pnlZeirishiOin.Size = New System.Drawing.Size(387, 91)
        Me.pnlZeirishiOin.TabIndex = 8
        '
        'lblZeirishiTel2
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel2.Appearance = appearance1
        Me.lblZeirishiTel2.AutoSize = True
        Me.lblZeirishiTel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel2.Location = New System.Drawing.Point(361, 63)
        Me.lblZeirishiTel2.Name = "lblZeirishiTel2"
        Me.lblZeirishiTel2.Size = New System.Drawing.Size(13, 17)
        Me.lblZeirishiTel2.TabIndex = 1406
        Me.lblZeirishiTel2.Text = ")"
        '
        'txtZeirishiTel
        '
        Me.txtZeirishiTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtZeirishiTel.IsOverWrite = False
        Me.txtZeirishiTel.Location = New System.Drawing.Point(207, 61)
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
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(39, 35)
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
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(39, 9)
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
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel1.Appearance = appearance2
        Me.lblZeirishiTel1.AutoSize = True
        Me.lblZeirishiTel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel1.Location = New System.Drawing.Point(132, 63)
        Me.lblZeirishiTel1.Name = "lblZeirishiTel1"
        Me.lblZeirishiTel1.Size = New System.Drawing.Size(75, 17)
        Me.lblZeirishiTel1.TabIndex = 1218
        Me.lblZeirishiTel1.Text = "(電話番号"
        '
        'lblZeirishi2
        '
        appearance3.BorderColor = System.Drawing.Color.Black
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblZeirishi2.Appearance = appearance3
        Me.lblZeirishi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishi2.JustifyPaddingLeft = 10
        Me.lblZeirishi2.JustifyPaddingRight = 10
        Me.lblZeirishi2.Location = New System.Drawing.Point(19, 7)
        Me.lblZeirishi2.Name = "lblZeirishi2"
        Me.lblZeirishi2.Size = New System.Drawing.Size(11, 77)
        Me.lblZeirishi2.TabIndex = 1491
        Me.lblZeirishi2.Text = "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "押" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印"
        '
        'lblZeirishi1
        '
        appearance4.BorderColor = System.Drawing.Color.Black
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblZeirishi1.Appearance = appearance4
        Me.lblZeirishi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishi1.JustifyPaddingLeft = 10
        Me.lblZeirishi1.JustifyPaddingRight = 10
        Me.lblZeirishi1.Location = New System.Drawing.Point(8, 7)
        Me.lblZeirishi1.Name = "lblZeirishi1"
        Me.lblZeirishi1.Size = New System.Drawing.Size(11, 78)
        Me.lblZeirishi1.TabIndex = 1414
        Me.lblZeirishi1.Text = "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "士"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DiagonalLine
        Me.JalnorexLine17.Location = New System.Drawing.Point(5, 3)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(26, 83)
        Me.JalnorexLine17.TabIndex = 1415
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine105.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DiagonalLine
        Me.JalnorexLine105.LineWidth = 3
        Me.JalnorexLine105.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(379, 87)
        Me.JalnorexLine105.TabIndex = 0
        Me.JalnorexLine105.TabStop = False
        '
        'pnlZeimushoShoriran
        '
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui13)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShoryakuDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtSeiriCode)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
        Call Me.InitializeComponentPart9()
        Call Me.InitializeComponentPart10()
        Call Me.InitializeComponentPart11()
        Call Me.InitializeComponentPart12()
        Call Me.InitializeComponentPart13()
        Call Me.InitializeComponentPart14()
    End Sub
End Class
