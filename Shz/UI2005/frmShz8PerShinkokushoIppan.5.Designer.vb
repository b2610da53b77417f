Partial Class frmShz8PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlNozeiInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtNozeichiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultMaskedEdit
        Me.pnlNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optNozeichiAddressInyoMotoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optNozeichiAddressInyoMotoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblNozeichiAddressInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtNozeichiAddress2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtKeiriTantoshaName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtDaihyoshaName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtDaihyoshaNameFrigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtYago = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtYagoFurigana = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtNozeichiAddress1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtZeimuShochoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.lblKeiriTantoshaName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeiriTantoshaName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDaihyoshaName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDaihyoshaName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblYago2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYago1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNozeichiTel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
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
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblToKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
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
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku22x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblBango21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku21x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblBango20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku21x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku20x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku19x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku20x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku19x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku18x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku17x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku18x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku17x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizeiKazeihyojun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblBango15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku16x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtIppanKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblBango14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku15x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku15x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiuriageWariai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku14x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku13x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShuseiShinkoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKeta = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku12x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtIppanKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblBango7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku5x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojogaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblIppanKingaku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIppanKingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlLeft2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblIppanKingaku26x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblBango25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtIppanKingaku26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblIppanKingaku26x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblChihoShohizei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKijunkikanKazeiuriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKijunkikanKazeiuriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl5Over95Under2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl5Over95Under1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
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
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlZeimushoShoriran = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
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
        Me.lblShoryakuDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakunin2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTsushinHidukeran2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShoryakuDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakunin1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTsushinHidukeran1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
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
        Me.lblYokunenSofu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlShinkokushoSofu = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblShinkokushoSofu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShinkokushoSofu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.optShinkokushoSofuKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShinkokushoSofuKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblSofuYohiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlYokunenSofu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.pnlNozeiInfo.SuspendLayout()
        CType(Me.txtNozeichiTel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNozeichiAddressInyoMoto.SuspendLayout()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeiriTantoshaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDaihyoshaNameFrigana, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.pnlLeft2.SuspendLayout()
        CType(Me.txtIppanKingaku26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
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
        Me.pnlMain.SuspendLayout()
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
        Me.pnlShinkokushoSofu.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 1
        '
        'pnlNozeiInfo
        '
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiTel)
        Me.pnlNozeiInfo.Controls.Add(Me.pnlNozeichiAddressInyoMoto)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddress2)
        Me.pnlNozeiInfo.Controls.Add(Me.txtKeiriTantoshaName)
        Me.pnlNozeiInfo.Controls.Add(Me.txtDaihyoshaName)
        Me.pnlNozeiInfo.Controls.Add(Me.txtDaihyoshaNameFrigana)
        Me.pnlNozeiInfo.Controls.Add(Me.txtYago)
        Me.pnlNozeiInfo.Controls.Add(Me.txtYagoFurigana)
        Me.pnlNozeiInfo.Controls.Add(Me.txtNozeichiAddress1)
        Me.pnlNozeiInfo.Controls.Add(Me.txtZeimuShochoName)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKeiriTantoshaName1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblKeiriTantoshaName2)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine3)
        Me.pnlNozeiInfo.Controls.Add(Me.lblDaihyoshaName2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblDaihyoshaName1)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblYago2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblYago1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichiTel)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichi2)
        Me.pnlNozeiInfo.Controls.Add(Me.lblNozeichi1)
        Me.pnlNozeiInfo.Controls.Add(Me.lblZeimuShochoName)
        Me.pnlNozeiInfo.Controls.Add(Me.JalnorexLine2)
        Me.pnlNozeiInfo.Location = New System.Drawing.Point(8, 83)
        Me.pnlNozeiInfo.Name = "pnlNozeiInfo"
        Me.pnlNozeiInfo.Size = New System.Drawing.Size(453, 276)
        Me.pnlNozeiInfo.TabIndex = 1
        '
        'txtNozeichiTel
        '
        Me.txtNozeichiTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNozeichiTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiTel.Format = New GrapeCity.Win.Input.MaskFormat("\D{2,5}-\D{1,4}-\D{4}", "", "")
        Me.txtNozeichiTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNozeichiTel.Location = New System.Drawing.Point(305, 106)
        Me.txtNozeichiTel.Name = "txtNozeichiTel"
        Me.txtNozeichiTel.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNozeichiTel.ReadOnly = True
        Me.txtNozeichiTel.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiTel.Size = New System.Drawing.Size(130, 21)
        Me.txtNozeichiTel.TabIndex = 4
        Me.txtNozeichiTel.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNozeichiTel.UseOverWriteLiteralColor = System.Drawing.SystemColors.WindowText
        Me.txtNozeichiTel.Value = ""
        '
        'pnlNozeichiAddressInyoMoto
        '
        Me.pnlNozeichiAddressInyoMoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optNozeichiAddressInyoMotoKbn0)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optNozeichiAddressInyoMotoKbn1)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.lblNozeichiAddressInyoMoto)
        Me.pnlNozeichiAddressInyoMoto.Location = New System.Drawing.Point(102, 34)
        Me.pnlNozeichiAddressInyoMoto.Name = "pnlNozeichiAddressInyoMoto"
        Me.pnlNozeichiAddressInyoMoto.Size = New System.Drawing.Size(332, 24)
        Me.pnlNozeichiAddressInyoMoto.TabIndex = 1
        '
        'optNozeichiAddressInyoMotoKbn0
        '
        Me.optNozeichiAddressInyoMotoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn0.Location = New System.Drawing.Point(225, 3)
        Me.optNozeichiAddressInyoMotoKbn0.Name = "optNozeichiAddressInyoMotoKbn0"
        Me.optNozeichiAddressInyoMotoKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNozeichiAddressInyoMotoKbn0.TabIndex = 1
        Me.optNozeichiAddressInyoMotoKbn0.Text = "納税者住所"
        '
        'optNozeichiAddressInyoMotoKbn1
        '
        Me.optNozeichiAddressInyoMotoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn1.Location = New System.Drawing.Point(108, 3)
        Me.optNozeichiAddressInyoMotoKbn1.Name = "optNozeichiAddressInyoMotoKbn1"
        Me.optNozeichiAddressInyoMotoKbn1.Size = New System.Drawing.Size(112, 20)
        Me.optNozeichiAddressInyoMotoKbn1.TabIndex = 0
        Me.optNozeichiAddressInyoMotoKbn1.Text = "事業所所在地"
        '
        'lblNozeichiAddressInyoMoto
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNozeichiAddressInyoMoto.Appearance = Appearance1
        Me.lblNozeichiAddressInyoMoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiAddressInyoMoto.Location = New System.Drawing.Point(5, 3)
        Me.lblNozeichiAddressInyoMoto.Name = "lblNozeichiAddressInyoMoto"
        Me.lblNozeichiAddressInyoMoto.Size = New System.Drawing.Size(119, 20)
        Me.lblNozeichiAddressInyoMoto.TabIndex = 834
        Me.lblNozeichiAddressInyoMoto.Text = "納税地引用元："
        '
        'txtNozeichiAddress2
        '
        Me.txtNozeichiAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress2.Location = New System.Drawing.Point(102, 80)
        Me.txtNozeichiAddress2.MaxHistoryCount = 0
        Me.txtNozeichiAddress2.MaxLength = 40
        Me.txtNozeichiAddress2.Name = "txtNozeichiAddress2"
        Me.txtNozeichiAddress2.ReadOnly = True
        Me.txtNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress2.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress2.TabIndex = 3
        Me.txtNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtKeiriTantoshaName
        '
        Me.txtKeiriTantoshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriTantoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiriTantoshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKeiriTantoshaName.Location = New System.Drawing.Point(102, 242)
        Me.txtKeiriTantoshaName.MaxHistoryCount = 0
        Me.txtKeiriTantoshaName.MaxLength = 30
        Me.txtKeiriTantoshaName.Name = "txtKeiriTantoshaName"
        Me.txtKeiriTantoshaName.ReadOnly = True
        Me.txtKeiriTantoshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeiriTantoshaName.Size = New System.Drawing.Size(256, 22)
        Me.txtKeiriTantoshaName.TabIndex = 9
        Me.txtKeiriTantoshaName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKeiriTantoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtDaihyoshaName
        '
        Me.txtDaihyoshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaName.Location = New System.Drawing.Point(102, 208)
        Me.txtDaihyoshaName.MaxHistoryCount = 0
        Me.txtDaihyoshaName.MaxLength = 30
        Me.txtDaihyoshaName.Name = "txtDaihyoshaName"
        Me.txtDaihyoshaName.ReadOnly = True
        Me.txtDaihyoshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaName.Size = New System.Drawing.Size(256, 21)
        Me.txtDaihyoshaName.TabIndex = 7
        Me.txtDaihyoshaName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtDaihyoshaNameFrigana
        '
        Me.txtDaihyoshaNameFrigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaNameFrigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaNameFrigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoshaNameFrigana.Location = New System.Drawing.Point(102, 183)
        Me.txtDaihyoshaNameFrigana.MaxHistoryCount = 0
        Me.txtDaihyoshaNameFrigana.MaxLength = 30
        Me.txtDaihyoshaNameFrigana.Name = "txtDaihyoshaNameFrigana"
        Me.txtDaihyoshaNameFrigana.ReadOnly = True
        Me.txtDaihyoshaNameFrigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaNameFrigana.Size = New System.Drawing.Size(256, 19)
        Me.txtDaihyoshaNameFrigana.TabIndex = 8
        Me.txtDaihyoshaNameFrigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaNameFrigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtYago
        '
        Me.txtYago.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYago.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYago.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYago.Location = New System.Drawing.Point(102, 156)
        Me.txtYago.MaxHistoryCount = 0
        Me.txtYago.MaxLength = 40
        Me.txtYago.Name = "txtYago"
        Me.txtYago.ReadOnly = True
        Me.txtYago.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYago.Size = New System.Drawing.Size(332, 21)
        Me.txtYago.TabIndex = 5
        Me.txtYago.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYago.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtYagoFurigana
        '
        Me.txtYagoFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYagoFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYagoFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtYagoFurigana.Location = New System.Drawing.Point(102, 131)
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

End Class
