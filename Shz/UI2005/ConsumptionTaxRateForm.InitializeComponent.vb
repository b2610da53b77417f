Partial Class frmShz10PerKazeihyojun
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerKazeihyojun))
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTokureiKeisan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlTokureiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblTokureiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeigenTokurei5_1Kbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeigenTokurei5_1Kbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.chkKeigenTokurei5_1Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.lblKeigenTokurei5_2Kbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeigenTokurei5_2Kbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.chkKeigenTokurei5_2Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.lblKeigenTokurei5_3Kbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeigenTokurei5_3Kbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.chkKeigenTokurei5_3Kbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTitle3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlKazeiHyojungaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine116 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlGokeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku7x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku7x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku7x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku12x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku12x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku13x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku14x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku15x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku15x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku16x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlHenkanZeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKingaku17No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku17x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku17x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblUchiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku18No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku19No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlChihoShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKingaku20x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku20x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku20x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku20x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUchiwake2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku20No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku20x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku20x5No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku20x5No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku20x5No3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku20x5No4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKingaku21No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku21No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku21x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku21x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku22No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku22No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku22x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku22x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku23No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKingaku23No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku23x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku23x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblBango26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblComment1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblComment1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblComment2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblComment2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblComment2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblComment2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlMain.SuspendLayout()
        Me.pnlTokureiKeisan.SuspendLayout()
        Me.pnlKazeiHyojungaku.SuspendLayout()
        Me.pnlGokeigaku.SuspendLayout()
        Me.pnlShohizeigaku.SuspendLayout()
        Me.pnlHenkanZeigaku.SuspendLayout()
        Me.pnlChihoShohizeigaku.SuspendLayout()
        CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle1
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = appearance1
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 0
        Me.lblTitle1.Text = "第二表"
        '
        'lblTitle2
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = appearance2
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(8, 32)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(600, 16)
        Me.lblTitle2.TabIndex = 1
        Me.lblTitle2.Text = "課税標準額等の内訳書"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.lblTokureiKeisan2)
        Me.pnlMain.Controls.Add(Me.pnlTokureiKeisan)
        Me.pnlMain.Controls.Add(Me.lblTitle3)
        Me.pnlMain.Controls.Add(Me.pnlKazeiHyojungaku)
        Me.pnlMain.Controls.Add(Me.pnlGokeigaku)
        Me.pnlMain.Controls.Add(Me.pnlShohizeigaku)
        Me.pnlMain.Controls.Add(Me.pnlHenkanZeigaku)
        Me.pnlMain.Controls.Add(Me.pnlChihoShohizeigaku)
        Me.pnlMain.Controls.Add(Me.lblComment1x1)
        Me.pnlMain.Controls.Add(Me.lblComment1x2)
        Me.pnlMain.Controls.Add(Me.lblComment2x1)
        Me.pnlMain.Controls.Add(Me.lblComment2x2)
        Me.pnlMain.Controls.Add(Me.lblComment2x3)
        Me.pnlMain.Controls.Add(Me.lblComment2x4)
        Me.pnlMain.Location = New System.Drawing.Point(4, 56)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(843, 455)
        Me.pnlMain.TabIndex = 0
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
        Me.uclFixGuide.TabIndex = 3
        Me.uclFixGuide.TabStop = False
        '
        'lblTokureiKeisan2
        '
        appearance3.TextHAlignAsString = "Left"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblTokureiKeisan2.Appearance = appearance3
        Me.lblTokureiKeisan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisan2.Location = New System.Drawing.Point(0, 4)
        Me.lblTokureiKeisan2.Name = "lblTokureiKeisan2"
        Me.lblTokureiKeisan2.Size = New System.Drawing.Size(748, 22)
        Me.lblTokureiKeisan2.TabIndex = 101
        Me.lblTokureiKeisan2.Text = "改正法附則による税額の特例計算"
        '
        'pnlTokureiKeisan
        '
        Me.pnlTokureiKeisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlTokureiKeisan.Controls.Add(Me.lblTokureiKeisan)
        Me.pnlTokureiKeisan.Controls.Add(Me.lblKeigenTokurei5_1Kbn1)
        Me.pnlTokureiKeisan.Controls.Add(Me.lblKeigenTokurei5_1Kbn2)
        Me.pnlTokureiKeisan.Controls.Add(Me.lblBango1)
        Me.pnlTokureiKeisan.Controls.Add(Me.chkKeigenTokurei5_1Kbn)
        Me.pnlTokureiKeisan.Controls.Add(Me.lblKeigenTokurei5_2Kbn1)
        Me.pnlTokureiKeisan.Controls.Add(Me.lblKeigenTokurei5_2Kbn2)
        Me.pnlTokureiKeisan.Controls.Add(Me.lblBango2)
        Me.pnlTokureiKeisan.Controls.Add(Me.chkKeigenTokurei5_2Kbn)
        Me.pnlTokureiKeisan.Controls.Add(Me.lblKeigenTokurei5_3Kbn1)
        Me.pnlTokureiKeisan.Controls.Add(Me.lblKeigenTokurei5_3Kbn2)
        Me.pnlTokureiKeisan.Controls.Add(Me.lblBango3)
        Me.pnlTokureiKeisan.Controls.Add(Me.chkKeigenTokurei5_3Kbn)
        Me.pnlTokureiKeisan.Controls.Add(Me.JalnorexLine12)
        Me.pnlTokureiKeisan.Controls.Add(Me.JalnorexLine1)
        Me.pnlTokureiKeisan.Controls.Add(Me.JalnorexLine6)
        Me.pnlTokureiKeisan.Controls.Add(Me.JalnorexLine5)
        Me.pnlTokureiKeisan.Controls.Add(Me.JalnorexLine4)
        Me.pnlTokureiKeisan.Controls.Add(Me.JalnorexLine3)
        Me.pnlTokureiKeisan.Controls.Add(Me.JalnorexLine2)
        Me.pnlTokureiKeisan.Location = New System.Drawing.Point(0, 28)
        Me.pnlTokureiKeisan.Name = "pnlTokureiKeisan"
        Me.pnlTokureiKeisan.Size = New System.Drawing.Size(748, 78)
        Me.pnlTokureiKeisan.TabIndex = 0
        '
        'lblTokureiKeisan
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblTokureiKeisan.Appearance = appearance4
        Me.lblTokureiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisan.Location = New System.Drawing.Point(0, 0)
        Me.lblTokureiKeisan.Name = "lblTokureiKeisan"
        Me.lblTokureiKeisan.Size = New System.Drawing.Size(176, 77)
        Me.lblTokureiKeisan.TabIndex = 102
        Me.lblTokureiKeisan.Text = "適用する特例"
        '
        'lblKeigenTokurei5_1Kbn1
        '
        appearance5.TextHAlignAsString = "Left"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_1Kbn1.Appearance = appearance5
        Me.lblKeigenTokurei5_1Kbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeigenTokurei5_1Kbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_1Kbn1.Location = New System.Drawing.Point(178, 0)
        Me.lblKeigenTokurei5_1Kbn1.Name = "lblKeigenTokurei5_1Kbn1"
        Me.lblKeigenTokurei5_1Kbn1.Size = New System.Drawing.Size(190, 25)
        Me.lblKeigenTokurei5_1Kbn1.TabIndex = 103
        Me.lblKeigenTokurei5_1Kbn1.Text = "軽減売上割合（10営業日）"
        '
        'lblKeigenTokurei5_1Kbn2
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_1Kbn2.Appearance = appearance6
        Me.lblKeigenTokurei5_1Kbn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeigenTokurei5_1Kbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_1Kbn2.Location = New System.Drawing.Point(370, 0)
        Me.lblKeigenTokurei5_1Kbn2.Name = "lblKeigenTokurei5_1Kbn2"
        Me.lblKeigenTokurei5_1Kbn2.Size = New System.Drawing.Size(180, 25)
        Me.lblKeigenTokurei5_1Kbn2.TabIndex = 104
        Me.lblKeigenTokurei5_1Kbn2.Text = "附則38①"
        '
        'lblBango1
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblBango1.Appearance = appearance7
        Me.lblBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango1.Location = New System.Drawing.Point(552, 0)
        Me.lblBango1.Name = "lblBango1"
        Me.lblBango1.Size = New System.Drawing.Size(31, 25)
        Me.lblBango1.TabIndex = 105
        Me.lblBango1.Text = "51"
        '
        'chkKeigenTokurei5_1Kbn
        '
        Me.chkKeigenTokurei5_1Kbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkKeigenTokurei5_1Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkKeigenTokurei5_1Kbn.Location = New System.Drawing.Point(592, 2)
        Me.chkKeigenTokurei5_1Kbn.Name = "chkKeigenTokurei5_1Kbn"
        Me.chkKeigenTokurei5_1Kbn.Size = New System.Drawing.Size(150, 21)
        Me.chkKeigenTokurei5_1Kbn.TabIndex = 0
        Me.chkKeigenTokurei5_1Kbn.Text = "適用する"
        '
        'lblKeigenTokurei5_2Kbn1
        '
        appearance8.TextHAlignAsString = "Left"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_2Kbn1.Appearance = appearance8
        Me.lblKeigenTokurei5_2Kbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeigenTokurei5_2Kbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_2Kbn1.Location = New System.Drawing.Point(178, 26)
        Me.lblKeigenTokurei5_2Kbn1.Name = "lblKeigenTokurei5_2Kbn1"
        Me.lblKeigenTokurei5_2Kbn1.Size = New System.Drawing.Size(190, 25)
        Me.lblKeigenTokurei5_2Kbn1.TabIndex = 106
        Me.lblKeigenTokurei5_2Kbn1.Text = "小売等軽減仕入割合"
        '
        'lblKeigenTokurei5_2Kbn2
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_2Kbn2.Appearance = appearance9
        Me.lblKeigenTokurei5_2Kbn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeigenTokurei5_2Kbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_2Kbn2.Location = New System.Drawing.Point(370, 26)
        Me.lblKeigenTokurei5_2Kbn2.Name = "lblKeigenTokurei5_2Kbn2"
        Me.lblKeigenTokurei5_2Kbn2.Size = New System.Drawing.Size(180, 25)
        Me.lblKeigenTokurei5_2Kbn2.TabIndex = 107
        Me.lblKeigenTokurei5_2Kbn2.Text = "附則38②"
        '
        'lblBango2
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblBango2.Appearance = appearance10
        Me.lblBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango2.Location = New System.Drawing.Point(552, 26)
        Me.lblBango2.Name = "lblBango2"
        Me.lblBango2.Size = New System.Drawing.Size(31, 25)
        Me.lblBango2.TabIndex = 108
        Me.lblBango2.Text = "52"
        '
        'chkKeigenTokurei5_2Kbn
        '
        Me.chkKeigenTokurei5_2Kbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkKeigenTokurei5_2Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkKeigenTokurei5_2Kbn.Location = New System.Drawing.Point(592, 28)
        Me.chkKeigenTokurei5_2Kbn.Name = "chkKeigenTokurei5_2Kbn"
        Me.chkKeigenTokurei5_2Kbn.Size = New System.Drawing.Size(150, 21)
        Me.chkKeigenTokurei5_2Kbn.TabIndex = 1
        Me.chkKeigenTokurei5_2Kbn.Text = "適用する"
        '
        'lblKeigenTokurei5_3Kbn1
        '
        appearance11.TextHAlignAsString = "Left"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_3Kbn1.Appearance = appearance11
        Me.lblKeigenTokurei5_3Kbn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeigenTokurei5_3Kbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_3Kbn1.Location = New System.Drawing.Point(178, 52)
        Me.lblKeigenTokurei5_3Kbn1.Name = "lblKeigenTokurei5_3Kbn1"
        Me.lblKeigenTokurei5_3Kbn1.Size = New System.Drawing.Size(190, 25)
        Me.lblKeigenTokurei5_3Kbn1.TabIndex = 109
        Me.lblKeigenTokurei5_3Kbn1.Text = "小売等軽減売上割合"
        '
        'lblKeigenTokurei5_3Kbn2
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKeigenTokurei5_3Kbn2.Appearance = appearance12
        Me.lblKeigenTokurei5_3Kbn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeigenTokurei5_3Kbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeigenTokurei5_3Kbn2.Location = New System.Drawing.Point(370, 52)
        Me.lblKeigenTokurei5_3Kbn2.Name = "lblKeigenTokurei5_3Kbn2"
        Me.lblKeigenTokurei5_3Kbn2.Size = New System.Drawing.Size(180, 25)
        Me.lblKeigenTokurei5_3Kbn2.TabIndex = 110
        Me.lblKeigenTokurei5_3Kbn2.Text = "附則39①"
        '
        'lblBango3
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblBango3.Appearance = appearance13
        Me.lblBango3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango3.Location = New System.Drawing.Point(552, 52)
        Me.lblBango3.Name = "lblBango3"
        Me.lblBango3.Size = New System.Drawing.Size(31, 25)
        Me.lblBango3.TabIndex = 111
        Me.lblBango3.Text = "53"
        '
        'chkKeigenTokurei5_3Kbn
        '
        Me.chkKeigenTokurei5_3Kbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.chkKeigenTokurei5_3Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkKeigenTokurei5_3Kbn.Location = New System.Drawing.Point(592, 54)
        Me.chkKeigenTokurei5_3Kbn.Name = "chkKeigenTokurei5_3Kbn"
        Me.chkKeigenTokurei5_3Kbn.Size = New System.Drawing.Size(150, 21)
        Me.chkKeigenTokurei5_3Kbn.TabIndex = 2
        Me.chkKeigenTokurei5_3Kbn.Text = "適用する"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(25, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine12.TabIndex = 112
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(369, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine1.TabIndex = 113
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(551, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine6.TabIndex = 114
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(583, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine5.TabIndex = 115
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(25, 26)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine4.TabIndex = 116
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(25, 52)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine3.TabIndex = 117
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 77)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(748, 1)
        Me.JalnorexLine2.TabIndex = 118
        Me.JalnorexLine2.TabStop = False
        '
        'lblTitle3
        '
        appearance14.TextHAlignAsString = "Left"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblTitle3.Appearance = appearance14
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle3.Location = New System.Drawing.Point(0, 112)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(748, 22)
        Me.lblTitle3.TabIndex = 119
        Me.lblTitle3.Text = "課税標準額等の内訳"
        '
        'pnlKazeiHyojungaku
        '
        Me.pnlKazeiHyojungaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlKazeiHyojungaku.Controls.Add(Me.lblKingaku1No)
        Me.pnlKazeiHyojungaku.Controls.Add(Me.lblKingaku1x1)
        Me.pnlKazeiHyojungaku.Controls.Add(Me.lblKingaku1x2)
        Me.pnlKazeiHyojungaku.Controls.Add(Me.lblBango4)
        Me.pnlKazeiHyojungaku.Controls.Add(Me.txtKingaku1)
        Me.pnlKazeiHyojungaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKazeiHyojungaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKazeiHyojungaku.Controls.Add(Me.JalnorexLine116)
        Me.pnlKazeiHyojungaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKazeiHyojungaku.Location = New System.Drawing.Point(0, 136)
        Me.pnlKazeiHyojungaku.Name = "pnlKazeiHyojungaku"
        Me.pnlKazeiHyojungaku.Size = New System.Drawing.Size(748, 26)
        Me.pnlKazeiHyojungaku.TabIndex = 1
        '
        'lblKingaku1No
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKingaku1No.Appearance = appearance15
        Me.lblKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1No.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku1No.Name = "lblKingaku1No"
        Me.lblKingaku1No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku1No.TabIndex = 120
        Me.lblKingaku1No.Text = "①"
        '
        'lblKingaku1x1
        '
        appearance16.TextHAlignAsString = "Left"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblKingaku1x1.Appearance = appearance16
        Me.lblKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1x1.Location = New System.Drawing.Point(26, 0)
        Me.lblKingaku1x1.Name = "lblKingaku1x1"
        Me.lblKingaku1x1.Size = New System.Drawing.Size(342, 25)
        Me.lblKingaku1x1.TabIndex = 121
        Me.lblKingaku1x1.Text = "課税標準額"
        '
        'lblKingaku1x2
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblKingaku1x2.Appearance = appearance17
        Me.lblKingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku1x2.Location = New System.Drawing.Point(370, 0)
        Me.lblKingaku1x2.Name = "lblKingaku1x2"
        Me.lblKingaku1x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku1x2.TabIndex = 122
        Me.lblKingaku1x2.Text = "※申告書（第一表）の①欄へ"
        '
        'lblBango4
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblBango4.Appearance = appearance18
        Me.lblBango4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango4.Location = New System.Drawing.Point(552, 0)
        Me.lblBango4.Name = "lblBango4"
        Me.lblBango4.Size = New System.Drawing.Size(31, 25)
        Me.lblBango4.TabIndex = 123
        Me.lblBango4.Text = "01"
        '
        'txtKingaku1
        '
        Me.txtKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku1.Location = New System.Drawing.Point(586, 1)
        Me.txtKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku1.Name = "txtKingaku1"
        Me.txtKingaku1.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku1.TabIndex = 0
        Me.txtKingaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku1.Value = Nothing
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(25, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 26)
        Me.JalnorexLine8.TabIndex = 124
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(369, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 26)
        Me.JalnorexLine9.TabIndex = 125
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine116.Location = New System.Drawing.Point(551, 0)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(1, 26)
        Me.JalnorexLine116.TabIndex = 126
        Me.JalnorexLine116.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(583, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 26)
        Me.JalnorexLine7.TabIndex = 127
        Me.JalnorexLine7.TabStop = False
        '
        'pnlGokeigaku
        '
        Me.pnlGokeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku7x1)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku7x2)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku7x3)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku7x4)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku10x1)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku10x2)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku10x3)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku10x4)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku2No)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku2x1)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku2x2)
        Me.pnlGokeigaku.Controls.Add(Me.lblBango5)
        Me.pnlGokeigaku.Controls.Add(Me.txtKingaku2)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku3No)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku3x1)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku3x2)
        Me.pnlGokeigaku.Controls.Add(Me.lblBango6)
        Me.pnlGokeigaku.Controls.Add(Me.txtKingaku3)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku4No)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku4x1)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku4x2)
        Me.pnlGokeigaku.Controls.Add(Me.lblBango7)
        Me.pnlGokeigaku.Controls.Add(Me.txtKingaku4)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku5No)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku5x1)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku5x2)
        Me.pnlGokeigaku.Controls.Add(Me.lblBango8)
        Me.pnlGokeigaku.Controls.Add(Me.txtKingaku5)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku6No)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku6x1)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku6x2)
        Me.pnlGokeigaku.Controls.Add(Me.lblBango9)
        Me.pnlGokeigaku.Controls.Add(Me.txtKingaku6)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku7No)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku7x5)
        Me.pnlGokeigaku.Controls.Add(Me.lblBango10)
        Me.pnlGokeigaku.Controls.Add(Me.txtKingaku7)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku8No)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku8x1)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku8x2)
        Me.pnlGokeigaku.Controls.Add(Me.lblBango11)
        Me.pnlGokeigaku.Controls.Add(Me.txtKingaku8)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku9No)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku9x1)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku9x2)
        Me.pnlGokeigaku.Controls.Add(Me.lblBango12)
        Me.pnlGokeigaku.Controls.Add(Me.txtKingaku9)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku10No)
        Me.pnlGokeigaku.Controls.Add(Me.lblKingaku10x5)
        Me.pnlGokeigaku.Controls.Add(Me.lblBango13)
        Me.pnlGokeigaku.Controls.Add(Me.txtKingaku10)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine11)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine13)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine14)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine23)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine22)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine21)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine20)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine19)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine18)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine17)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine16)
        Me.pnlGokeigaku.Controls.Add(Me.JalnorexLine15)
        Me.pnlGokeigaku.Location = New System.Drawing.Point(0, 166)
        Me.pnlGokeigaku.Name = "pnlGokeigaku"
        Me.pnlGokeigaku.Size = New System.Drawing.Size(748, 234)
        Me.pnlGokeigaku.TabIndex = 2
        '
        'lblKingaku7x1
        '
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblKingaku7x1.Appearance = appearance19
        Me.lblKingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7x1.Location = New System.Drawing.Point(26, 2)
        Me.lblKingaku7x1.Name = "lblKingaku7x1"
        Me.lblKingaku7x1.Size = New System.Drawing.Size(150, 36)
        Me.lblKingaku7x1.TabIndex = 128
        Me.lblKingaku7x1.Text = "課税資産の"
        '
        'lblKingaku7x2
        '
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblKingaku7x2.Appearance = appearance20
        Me.lblKingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7x2.Location = New System.Drawing.Point(26, 40)
        Me.lblKingaku7x2.Name = "lblKingaku7x2"
        Me.lblKingaku7x2.Size = New System.Drawing.Size(150, 36)
        Me.lblKingaku7x2.TabIndex = 129
        Me.lblKingaku7x2.Text = "譲渡等の"
        '
        'lblKingaku7x3
        '
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.lblKingaku7x3.Appearance = appearance21
        Me.lblKingaku7x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7x3.Location = New System.Drawing.Point(26, 78)
        Me.lblKingaku7x3.Name = "lblKingaku7x3"
        Me.lblKingaku7x3.Size = New System.Drawing.Size(150, 36)
        Me.lblKingaku7x3.TabIndex = 130
        Me.lblKingaku7x3.Text = "対価の額の"
        '
        'lblKingaku7x4
        '
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblKingaku7x4.Appearance = appearance22
        Me.lblKingaku7x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7x4.Location = New System.Drawing.Point(26, 116)
        Me.lblKingaku7x4.Name = "lblKingaku7x4"
        Me.lblKingaku7x4.Size = New System.Drawing.Size(150, 36)
        Me.lblKingaku7x4.TabIndex = 131
        Me.lblKingaku7x4.Text = "合計額"
        '
        'lblKingaku10x1
        '
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblKingaku10x1.Appearance = appearance23
        Me.lblKingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10x1.Location = New System.Drawing.Point(26, 157)
        Me.lblKingaku10x1.Name = "lblKingaku10x1"
        Me.lblKingaku10x1.Size = New System.Drawing.Size(150, 18)
        Me.lblKingaku10x1.TabIndex = 132
        Me.lblKingaku10x1.Text = "特定課税"
        '
        'lblKingaku10x2
        '
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblKingaku10x2.Appearance = appearance24
        Me.lblKingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10x2.Location = New System.Drawing.Point(26, 176)
        Me.lblKingaku10x2.Name = "lblKingaku10x2"
        Me.lblKingaku10x2.Size = New System.Drawing.Size(150, 18)
        Me.lblKingaku10x2.TabIndex = 133
        Me.lblKingaku10x2.Text = "仕入れに係る"
        '
        'lblKingaku10x3
        '
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Middle"
        Me.lblKingaku10x3.Appearance = appearance25
        Me.lblKingaku10x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10x3.Location = New System.Drawing.Point(26, 195)
        Me.lblKingaku10x3.Name = "lblKingaku10x3"
        Me.lblKingaku10x3.Size = New System.Drawing.Size(150, 18)
        Me.lblKingaku10x3.TabIndex = 134
        Me.lblKingaku10x3.Text = "支払対価の"
        '
        'lblKingaku10x4
        '
        appearance26.TextHAlignAsString = "Center"
        appearance26.TextVAlignAsString = "Middle"
        Me.lblKingaku10x4.Appearance = appearance26
        Me.lblKingaku10x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10x4.Location = New System.Drawing.Point(26, 214)
        Me.lblKingaku10x4.Name = "lblKingaku10x4"
        Me.lblKingaku10x4.Size = New System.Drawing.Size(150, 18)
        Me.lblKingaku10x4.TabIndex = 135
        Me.lblKingaku10x4.Text = "額の合計額"
        '
        'lblKingaku2No
        '
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblKingaku2No.Appearance = appearance27
        Me.lblKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku2No.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku2No.Name = "lblKingaku2No"
        Me.lblKingaku2No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku2No.TabIndex = 136
        Me.lblKingaku2No.Text = "②"
        '
        'lblKingaku2x1
        '
        appearance28.TextHAlignAsString = "Left"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblKingaku2x1.Appearance = appearance28
        Me.lblKingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku2x1.Location = New System.Drawing.Point(178, 0)
        Me.lblKingaku2x1.Name = "lblKingaku2x1"
        Me.lblKingaku2x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku2x1.TabIndex = 137
        Me.lblKingaku2x1.Text = "３％適用分"
        '
        'lblKingaku2x2
        '
        appearance29.TextHAlignAsString = "Center"
        appearance29.TextVAlignAsString = "Middle"
        Me.lblKingaku2x2.Appearance = appearance29
        Me.lblKingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku2x2.Location = New System.Drawing.Point(370, 0)
        Me.lblKingaku2x2.Name = "lblKingaku2x2"
        Me.lblKingaku2x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku2x2.TabIndex = 138
        Me.lblKingaku2x2.Text = "旧税率"
        '
        'lblBango5
        '
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblBango5.Appearance = appearance30
        Me.lblBango5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango5.Location = New System.Drawing.Point(552, 0)
        Me.lblBango5.Name = "lblBango5"
        Me.lblBango5.Size = New System.Drawing.Size(31, 25)
        Me.lblBango5.TabIndex = 139
        Me.lblBango5.Text = "02"
        '
        'txtKingaku2
        '
        Me.txtKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku2.Location = New System.Drawing.Point(586, 1)
        Me.txtKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku2.Name = "txtKingaku2"
        Me.txtKingaku2.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku2.TabIndex = 0
        Me.txtKingaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku2.Value = Nothing
        '
        'lblKingaku3No
        '
        appearance31.TextHAlignAsString = "Center"
        appearance31.TextVAlignAsString = "Middle"
        Me.lblKingaku3No.Appearance = appearance31
        Me.lblKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku3No.Location = New System.Drawing.Point(0, 26)
        Me.lblKingaku3No.Name = "lblKingaku3No"
        Me.lblKingaku3No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku3No.TabIndex = 140
        Me.lblKingaku3No.Text = "③"
        '
        'lblKingaku3x1
        '
        appearance32.TextHAlignAsString = "Left"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblKingaku3x1.Appearance = appearance32
        Me.lblKingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku3x1.Location = New System.Drawing.Point(178, 26)
        Me.lblKingaku3x1.Name = "lblKingaku3x1"
        Me.lblKingaku3x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku3x1.TabIndex = 141
        Me.lblKingaku3x1.Text = "４％適用分"
        '
        'lblKingaku3x2
        '
        appearance33.TextHAlignAsString = "Center"
        appearance33.TextVAlignAsString = "Middle"
        Me.lblKingaku3x2.Appearance = appearance33
        Me.lblKingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku3x2.Location = New System.Drawing.Point(370, 26)
        Me.lblKingaku3x2.Name = "lblKingaku3x2"
        Me.lblKingaku3x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku3x2.TabIndex = 142
        Me.lblKingaku3x2.Text = "旧税率"
        '
        'lblBango6
        '
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblBango6.Appearance = appearance34
        Me.lblBango6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango6.Location = New System.Drawing.Point(552, 26)
        Me.lblBango6.Name = "lblBango6"
        Me.lblBango6.Size = New System.Drawing.Size(31, 25)
        Me.lblBango6.TabIndex = 143
        Me.lblBango6.Text = "03"
        '
        'txtKingaku3
        '
        Me.txtKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku3.Location = New System.Drawing.Point(586, 27)
        Me.txtKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku3.Name = "txtKingaku3"
        Me.txtKingaku3.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku3.TabIndex = 1
        Me.txtKingaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku3.Value = Nothing
        '
        'lblKingaku4No
        '
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblKingaku4No.Appearance = appearance35
        Me.lblKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4No.Location = New System.Drawing.Point(0, 52)
        Me.lblKingaku4No.Name = "lblKingaku4No"
        Me.lblKingaku4No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku4No.TabIndex = 144
        Me.lblKingaku4No.Text = "④"
        '
        'lblKingaku4x1
        '
        appearance36.TextHAlignAsString = "Left"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblKingaku4x1.Appearance = appearance36
        Me.lblKingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4x1.Location = New System.Drawing.Point(178, 52)
        Me.lblKingaku4x1.Name = "lblKingaku4x1"
        Me.lblKingaku4x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku4x1.TabIndex = 145
        Me.lblKingaku4x1.Text = "６．３％適用分"
        '
        'lblKingaku4x2
        '
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblKingaku4x2.Appearance = appearance37
        Me.lblKingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4x2.Location = New System.Drawing.Point(370, 52)
        Me.lblKingaku4x2.Name = "lblKingaku4x2"
        Me.lblKingaku4x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku4x2.TabIndex = 146
        Me.lblKingaku4x2.Text = "旧税率"
        '
        'lblBango7
        '
        appearance38.TextHAlignAsString = "Center"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblBango7.Appearance = appearance38
        Me.lblBango7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango7.Location = New System.Drawing.Point(552, 52)
        Me.lblBango7.Name = "lblBango7"
        Me.lblBango7.Size = New System.Drawing.Size(31, 25)
        Me.lblBango7.TabIndex = 147
        Me.lblBango7.Text = "04"
        '
        'txtKingaku4
        '
        Me.txtKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku4.Location = New System.Drawing.Point(586, 53)
        Me.txtKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku4.Name = "txtKingaku4"
        Me.txtKingaku4.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku4.TabIndex = 2
        Me.txtKingaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku4.Value = Nothing
        '
        'lblKingaku5No
        '
        appearance39.TextHAlignAsString = "Center"
        appearance39.TextVAlignAsString = "Middle"
        Me.lblKingaku5No.Appearance = appearance39
        Me.lblKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku5No.Location = New System.Drawing.Point(0, 78)
        Me.lblKingaku5No.Name = "lblKingaku5No"
        Me.lblKingaku5No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku5No.TabIndex = 148
        Me.lblKingaku5No.Text = "⑤"
        '
        'lblKingaku5x1
        '
        appearance40.TextHAlignAsString = "Left"
        appearance40.TextVAlignAsString = "Middle"
        Me.lblKingaku5x1.Appearance = appearance40
        Me.lblKingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku5x1.Location = New System.Drawing.Point(178, 78)
        Me.lblKingaku5x1.Name = "lblKingaku5x1"
        Me.lblKingaku5x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku5x1.TabIndex = 149
        Me.lblKingaku5x1.Text = "６．２４％適用分"
        '
        'lblKingaku5x2
        '
        appearance41.TextHAlignAsString = "Center"
        appearance41.TextVAlignAsString = "Middle"
        Me.lblKingaku5x2.Appearance = appearance41
        Me.lblKingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku5x2.Location = New System.Drawing.Point(370, 78)
        Me.lblKingaku5x2.Name = "lblKingaku5x2"
        Me.lblKingaku5x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku5x2.TabIndex = 150
        Me.lblKingaku5x2.Text = "軽減税率"
        '
        'lblBango8
        '
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.lblBango8.Appearance = appearance42
        Me.lblBango8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango8.Location = New System.Drawing.Point(552, 78)
        Me.lblBango8.Name = "lblBango8"
        Me.lblBango8.Size = New System.Drawing.Size(31, 25)
        Me.lblBango8.TabIndex = 151
        Me.lblBango8.Text = "05"
        '
        'txtKingaku5
        '
        Me.txtKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku5.Location = New System.Drawing.Point(586, 79)
        Me.txtKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku5.Name = "txtKingaku5"
        Me.txtKingaku5.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku5.TabIndex = 3
        Me.txtKingaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku5.Value = Nothing
        '
        'lblKingaku6No
        '
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblKingaku6No.Appearance = appearance43
        Me.lblKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6No.Location = New System.Drawing.Point(0, 104)
        Me.lblKingaku6No.Name = "lblKingaku6No"
        Me.lblKingaku6No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku6No.TabIndex = 152
        Me.lblKingaku6No.Text = "⑥"
        '
        'lblKingaku6x1
        '
        appearance44.TextHAlignAsString = "Left"
        appearance44.TextVAlignAsString = "Middle"
        Me.lblKingaku6x1.Appearance = appearance44
        Me.lblKingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6x1.Location = New System.Drawing.Point(178, 104)
        Me.lblKingaku6x1.Name = "lblKingaku6x1"
        Me.lblKingaku6x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku6x1.TabIndex = 153
        Me.lblKingaku6x1.Text = "７．８％適用分"
        '
        'lblKingaku6x2
        '
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.lblKingaku6x2.Appearance = appearance45
        Me.lblKingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku6x2.Location = New System.Drawing.Point(370, 104)
        Me.lblKingaku6x2.Name = "lblKingaku6x2"
        Me.lblKingaku6x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku6x2.TabIndex = 154
        Me.lblKingaku6x2.Text = "標準税率"
        '
        'lblBango9
        '
        appearance46.TextHAlignAsString = "Center"
        appearance46.TextVAlignAsString = "Middle"
        Me.lblBango9.Appearance = appearance46
        Me.lblBango9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango9.Location = New System.Drawing.Point(552, 104)
        Me.lblBango9.Name = "lblBango9"
        Me.lblBango9.Size = New System.Drawing.Size(31, 25)
        Me.lblBango9.TabIndex = 155
        Me.lblBango9.Text = "06"
        '
        'txtKingaku6
        '
        Me.txtKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku6.Location = New System.Drawing.Point(586, 105)
        Me.txtKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku6.Name = "txtKingaku6"
        Me.txtKingaku6.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku6.TabIndex = 4
        Me.txtKingaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku6.Value = Nothing
        '
        'lblKingaku7No
        '
        appearance47.TextHAlignAsString = "Center"
        appearance47.TextVAlignAsString = "Middle"
        Me.lblKingaku7No.Appearance = appearance47
        Me.lblKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7No.Location = New System.Drawing.Point(0, 130)
        Me.lblKingaku7No.Name = "lblKingaku7No"
        Me.lblKingaku7No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku7No.TabIndex = 156
        Me.lblKingaku7No.Text = "⑦"
        '
        'lblKingaku7x5
        '
        appearance48.TextHAlignAsString = "Center"
        appearance48.TextVAlignAsString = "Middle"
        Me.lblKingaku7x5.Appearance = appearance48
        Me.lblKingaku7x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku7x5.Location = New System.Drawing.Point(178, 130)
        Me.lblKingaku7x5.Name = "lblKingaku7x5"
        Me.lblKingaku7x5.Size = New System.Drawing.Size(372, 25)
        Me.lblKingaku7x5.TabIndex = 157
        Me.lblKingaku7x5.Text = "（②～⑥の合計）"
        '
        'lblBango10
        '
        appearance49.TextHAlignAsString = "Center"
        appearance49.TextVAlignAsString = "Middle"
        Me.lblBango10.Appearance = appearance49
        Me.lblBango10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango10.Location = New System.Drawing.Point(552, 130)
        Me.lblBango10.Name = "lblBango10"
        Me.lblBango10.Size = New System.Drawing.Size(31, 25)
        Me.lblBango10.TabIndex = 158
        Me.lblBango10.Text = "07"
        '
        'txtKingaku7
        '
        Me.txtKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku7.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku7.Location = New System.Drawing.Point(586, 131)
        Me.txtKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku7.Name = "txtKingaku7"
        Me.txtKingaku7.ReadOnly = True
        Me.txtKingaku7.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku7.TabIndex = 5
        Me.txtKingaku7.TabStop = False
        Me.txtKingaku7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku7.Value = Nothing
        '
        'lblKingaku8No
        '
        appearance50.TextHAlignAsString = "Center"
        appearance50.TextVAlignAsString = "Middle"
        Me.lblKingaku8No.Appearance = appearance50
        Me.lblKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku8No.Location = New System.Drawing.Point(0, 156)
        Me.lblKingaku8No.Name = "lblKingaku8No"
        Me.lblKingaku8No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku8No.TabIndex = 159
        Me.lblKingaku8No.Text = "⑧"
        '
        'lblKingaku8x1
        '
        appearance51.TextHAlignAsString = "Left"
        appearance51.TextVAlignAsString = "Middle"
        Me.lblKingaku8x1.Appearance = appearance51
        Me.lblKingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku8x1.Location = New System.Drawing.Point(178, 156)
        Me.lblKingaku8x1.Name = "lblKingaku8x1"
        Me.lblKingaku8x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku8x1.TabIndex = 160
        Me.lblKingaku8x1.Text = "６．３％適用分"
        '
        'lblKingaku8x2
        '
        appearance52.TextHAlignAsString = "Center"
        appearance52.TextVAlignAsString = "Middle"
        Me.lblKingaku8x2.Appearance = appearance52
        Me.lblKingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku8x2.Location = New System.Drawing.Point(370, 156)
        Me.lblKingaku8x2.Name = "lblKingaku8x2"
        Me.lblKingaku8x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku8x2.TabIndex = 161
        Me.lblKingaku8x2.Text = "旧税率"
        '
        'lblBango11
        '
        appearance53.TextHAlignAsString = "Center"
        appearance53.TextVAlignAsString = "Middle"
        Me.lblBango11.Appearance = appearance53
        Me.lblBango11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango11.Location = New System.Drawing.Point(552, 156)
        Me.lblBango11.Name = "lblBango11"
        Me.lblBango11.Size = New System.Drawing.Size(31, 25)
        Me.lblBango11.TabIndex = 162
        Me.lblBango11.Text = "08"
        '
        'txtKingaku8
        '
        Me.txtKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku8.Location = New System.Drawing.Point(586, 157)
        Me.txtKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku8.Name = "txtKingaku8"
        Me.txtKingaku8.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku8.TabIndex = 6
        Me.txtKingaku8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku8.Value = Nothing
        '
        'lblKingaku9No
        '
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblKingaku9No.Appearance = appearance54
        Me.lblKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku9No.Location = New System.Drawing.Point(0, 182)
        Me.lblKingaku9No.Name = "lblKingaku9No"
        Me.lblKingaku9No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku9No.TabIndex = 163
        Me.lblKingaku9No.Text = "⑨"
        '
        'lblKingaku9x1
        '
        appearance55.TextHAlignAsString = "Left"
        appearance55.TextVAlignAsString = "Middle"
        Me.lblKingaku9x1.Appearance = appearance55
        Me.lblKingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku9x1.Location = New System.Drawing.Point(178, 182)
        Me.lblKingaku9x1.Name = "lblKingaku9x1"
        Me.lblKingaku9x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku9x1.TabIndex = 164
        Me.lblKingaku9x1.Text = "７．８％適用分"
        '
        'lblKingaku9x2
        '
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.lblKingaku9x2.Appearance = appearance56
        Me.lblKingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku9x2.Location = New System.Drawing.Point(370, 182)
        Me.lblKingaku9x2.Name = "lblKingaku9x2"
        Me.lblKingaku9x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku9x2.TabIndex = 165
        Me.lblKingaku9x2.Text = "標準税率"
        '
        'lblBango12
        '
        appearance57.TextHAlignAsString = "Center"
        appearance57.TextVAlignAsString = "Middle"
        Me.lblBango12.Appearance = appearance57
        Me.lblBango12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango12.Location = New System.Drawing.Point(552, 182)
        Me.lblBango12.Name = "lblBango12"
        Me.lblBango12.Size = New System.Drawing.Size(31, 25)
        Me.lblBango12.TabIndex = 166
        Me.lblBango12.Text = "09"
        '
        'txtKingaku9
        '
        Me.txtKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku9.Location = New System.Drawing.Point(586, 183)
        Me.txtKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku9.Name = "txtKingaku9"
        Me.txtKingaku9.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku9.TabIndex = 7
        Me.txtKingaku9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku9.Value = Nothing
        '
        'lblKingaku10No
        '
        appearance58.TextHAlignAsString = "Center"
        appearance58.TextVAlignAsString = "Middle"
        Me.lblKingaku10No.Appearance = appearance58
        Me.lblKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10No.Location = New System.Drawing.Point(0, 208)
        Me.lblKingaku10No.Name = "lblKingaku10No"
        Me.lblKingaku10No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku10No.TabIndex = 167
        Me.lblKingaku10No.Text = "⑩"
        '
        'lblKingaku10x5
        '
        appearance59.TextHAlignAsString = "Center"
        appearance59.TextVAlignAsString = "Middle"
        Me.lblKingaku10x5.Appearance = appearance59
        Me.lblKingaku10x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10x5.Location = New System.Drawing.Point(178, 208)
        Me.lblKingaku10x5.Name = "lblKingaku10x5"
        Me.lblKingaku10x5.Size = New System.Drawing.Size(372, 25)
        Me.lblKingaku10x5.TabIndex = 168
        Me.lblKingaku10x5.Text = "（⑧・⑨の合計）"
        '
        'lblBango13
        '
        appearance60.TextHAlignAsString = "Center"
        appearance60.TextVAlignAsString = "Middle"
        Me.lblBango13.Appearance = appearance60
        Me.lblBango13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango13.Location = New System.Drawing.Point(552, 208)
        Me.lblBango13.Name = "lblBango13"
        Me.lblBango13.Size = New System.Drawing.Size(31, 25)
        Me.lblBango13.TabIndex = 169
        Me.lblBango13.Text = "10"
        '
        'txtKingaku10
        '
        Me.txtKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku10.Location = New System.Drawing.Point(586, 209)
        Me.txtKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku10.Name = "txtKingaku10"
        Me.txtKingaku10.ReadOnly = True
        Me.txtKingaku10.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku10.TabIndex = 8
        Me.txtKingaku10.TabStop = False
        Me.txtKingaku10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku10.Value = Nothing
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(25, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine10.TabIndex = 170
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(369, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine11.TabIndex = 171
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(551, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine13.TabIndex = 172
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(583, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine14.TabIndex = 173
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(25, 26)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine23.TabIndex = 174
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(25, 52)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine22.TabIndex = 175
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(25, 78)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine21.TabIndex = 176
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(25, 104)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine20.TabIndex = 177
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(25, 130)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine19.TabIndex = 178
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(25, 156)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine18.TabIndex = 179
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(25, 182)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine17.TabIndex = 180
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(25, 208)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine16.TabIndex = 181
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 233)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(748, 1)
        Me.JalnorexLine15.TabIndex = 182
        Me.JalnorexLine15.TabStop = False
        '
        'pnlShohizeigaku
        '
        Me.pnlShohizeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku11No)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku11x1)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku11x2)
        Me.pnlShohizeigaku.Controls.Add(Me.lblBango14)
        Me.pnlShohizeigaku.Controls.Add(Me.txtKingaku11)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku12No)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku12x1)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku12x2)
        Me.pnlShohizeigaku.Controls.Add(Me.lblBango15)
        Me.pnlShohizeigaku.Controls.Add(Me.txtKingaku12)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku13No)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku13x1)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku13x2)
        Me.pnlShohizeigaku.Controls.Add(Me.lblBango16)
        Me.pnlShohizeigaku.Controls.Add(Me.txtKingaku13)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku14No)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku14x1)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku14x2)
        Me.pnlShohizeigaku.Controls.Add(Me.lblBango17)
        Me.pnlShohizeigaku.Controls.Add(Me.txtKingaku14)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku15No)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku15x1)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku15x2)
        Me.pnlShohizeigaku.Controls.Add(Me.lblBango18)
        Me.pnlShohizeigaku.Controls.Add(Me.txtKingaku15)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku16No)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku16x1)
        Me.pnlShohizeigaku.Controls.Add(Me.lblKingaku16x2)
        Me.pnlShohizeigaku.Controls.Add(Me.lblBango19)
        Me.pnlShohizeigaku.Controls.Add(Me.txtKingaku16)
        Me.pnlShohizeigaku.Controls.Add(Me.JalnorexLine28)
        Me.pnlShohizeigaku.Controls.Add(Me.JalnorexLine29)
        Me.pnlShohizeigaku.Controls.Add(Me.JalnorexLine30)
        Me.pnlShohizeigaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlShohizeigaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlShohizeigaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlShohizeigaku.Controls.Add(Me.JalnorexLine34)
        Me.pnlShohizeigaku.Controls.Add(Me.JalnorexLine35)
        Me.pnlShohizeigaku.Controls.Add(Me.JalnorexLine36)
        Me.pnlShohizeigaku.Location = New System.Drawing.Point(0, 404)
        Me.pnlShohizeigaku.Name = "pnlShohizeigaku"
        Me.pnlShohizeigaku.Size = New System.Drawing.Size(748, 156)
        Me.pnlShohizeigaku.TabIndex = 3
        '
        'lblKingaku11No
        '
        appearance61.TextHAlignAsString = "Center"
        appearance61.TextVAlignAsString = "Middle"
        Me.lblKingaku11No.Appearance = appearance61
        Me.lblKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku11No.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku11No.Name = "lblKingaku11No"
        Me.lblKingaku11No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku11No.TabIndex = 183
        Me.lblKingaku11No.Text = "⑪"
        '
        'lblKingaku11x1
        '
        appearance62.TextHAlignAsString = "Left"
        appearance62.TextVAlignAsString = "Middle"
        Me.lblKingaku11x1.Appearance = appearance62
        Me.lblKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku11x1.Location = New System.Drawing.Point(26, 0)
        Me.lblKingaku11x1.Name = "lblKingaku11x1"
        Me.lblKingaku11x1.Size = New System.Drawing.Size(342, 25)
        Me.lblKingaku11x1.TabIndex = 184
        Me.lblKingaku11x1.Text = "消費税額"
        '
        'lblKingaku11x2
        '
        appearance63.TextHAlignAsString = "Center"
        appearance63.TextVAlignAsString = "Middle"
        Me.lblKingaku11x2.Appearance = appearance63
        Me.lblKingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku11x2.Location = New System.Drawing.Point(370, 0)
        Me.lblKingaku11x2.Name = "lblKingaku11x2"
        Me.lblKingaku11x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku11x2.TabIndex = 185
        Me.lblKingaku11x2.Text = "※申告書（第一表）の②欄へ"
        '
        'lblBango14
        '
        appearance64.TextHAlignAsString = "Center"
        appearance64.TextVAlignAsString = "Middle"
        Me.lblBango14.Appearance = appearance64
        Me.lblBango14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango14.Location = New System.Drawing.Point(552, 0)
        Me.lblBango14.Name = "lblBango14"
        Me.lblBango14.Size = New System.Drawing.Size(31, 25)
        Me.lblBango14.TabIndex = 186
        Me.lblBango14.Text = "11"
        '
        'txtKingaku11
        '
        Me.txtKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku11.Location = New System.Drawing.Point(586, 1)
        Me.txtKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku11.Name = "txtKingaku11"
        Me.txtKingaku11.ReadOnly = True
        Me.txtKingaku11.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku11.TabIndex = 0
        Me.txtKingaku11.TabStop = False
        Me.txtKingaku11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku11.Value = Nothing
        '
        'lblKingaku12No
        '
        appearance65.TextHAlignAsString = "Center"
        appearance65.TextVAlignAsString = "Middle"
        Me.lblKingaku12No.Appearance = appearance65
        Me.lblKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku12No.Location = New System.Drawing.Point(0, 26)
        Me.lblKingaku12No.Name = "lblKingaku12No"
        Me.lblKingaku12No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku12No.TabIndex = 187
        Me.lblKingaku12No.Text = "⑫"
        '
        'lblKingaku12x1
        '
        appearance66.TextHAlignAsString = "Left"
        appearance66.TextVAlignAsString = "Middle"
        Me.lblKingaku12x1.Appearance = appearance66
        Me.lblKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku12x1.Location = New System.Drawing.Point(26, 26)
        Me.lblKingaku12x1.Name = "lblKingaku12x1"
        Me.lblKingaku12x1.Size = New System.Drawing.Size(342, 25)
        Me.lblKingaku12x1.TabIndex = 188
        Me.lblKingaku12x1.Text = "３％適用分"
        '
        'lblKingaku12x2
        '
        appearance67.TextHAlignAsString = "Center"
        appearance67.TextVAlignAsString = "Middle"
        Me.lblKingaku12x2.Appearance = appearance67
        Me.lblKingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku12x2.Location = New System.Drawing.Point(370, 26)
        Me.lblKingaku12x2.Name = "lblKingaku12x2"
        Me.lblKingaku12x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku12x2.TabIndex = 189
        Me.lblKingaku12x2.Text = "旧税率"
        '
        'lblBango15
        '
        appearance68.TextHAlignAsString = "Center"
        appearance68.TextVAlignAsString = "Middle"
        Me.lblBango15.Appearance = appearance68
        Me.lblBango15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango15.Location = New System.Drawing.Point(552, 26)
        Me.lblBango15.Name = "lblBango15"
        Me.lblBango15.Size = New System.Drawing.Size(31, 25)
        Me.lblBango15.TabIndex = 190
        Me.lblBango15.Text = "12"
        '
        'txtKingaku12
        '
        Me.txtKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku12.Location = New System.Drawing.Point(586, 27)
        Me.txtKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku12.Name = "txtKingaku12"
        Me.txtKingaku12.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku12.TabIndex = 1
        Me.txtKingaku12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku12.Value = Nothing
        '
        'lblKingaku13No
        '
        appearance69.TextHAlignAsString = "Center"
        appearance69.TextVAlignAsString = "Middle"
        Me.lblKingaku13No.Appearance = appearance69
        Me.lblKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku13No.Location = New System.Drawing.Point(0, 52)
        Me.lblKingaku13No.Name = "lblKingaku13No"
        Me.lblKingaku13No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku13No.TabIndex = 191
        Me.lblKingaku13No.Text = "⑬"
        '
        'lblKingaku13x1
        '
        appearance70.TextHAlignAsString = "Left"
        appearance70.TextVAlignAsString = "Middle"
        Me.lblKingaku13x1.Appearance = appearance70
        Me.lblKingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku13x1.Location = New System.Drawing.Point(26, 52)
        Me.lblKingaku13x1.Name = "lblKingaku13x1"
        Me.lblKingaku13x1.Size = New System.Drawing.Size(342, 25)
        Me.lblKingaku13x1.TabIndex = 192
        Me.lblKingaku13x1.Text = "４％適用分"
        '
        'lblKingaku13x2
        '
        appearance71.TextHAlignAsString = "Center"
        appearance71.TextVAlignAsString = "Middle"
        Me.lblKingaku13x2.Appearance = appearance71
        Me.lblKingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku13x2.Location = New System.Drawing.Point(370, 52)
        Me.lblKingaku13x2.Name = "lblKingaku13x2"
        Me.lblKingaku13x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku13x2.TabIndex = 193
        Me.lblKingaku13x2.Text = "旧税率"
        '
        'lblBango16
        '
        appearance72.TextHAlignAsString = "Center"
        appearance72.TextVAlignAsString = "Middle"
        Me.lblBango16.Appearance = appearance72
        Me.lblBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango16.Location = New System.Drawing.Point(552, 52)
        Me.lblBango16.Name = "lblBango16"
        Me.lblBango16.Size = New System.Drawing.Size(31, 25)
        Me.lblBango16.TabIndex = 194
        Me.lblBango16.Text = "13"
        '
        'txtKingaku13
        '
        Me.txtKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku13.Location = New System.Drawing.Point(586, 53)
        Me.txtKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku13.Name = "txtKingaku13"
        Me.txtKingaku13.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku13.TabIndex = 2
        Me.txtKingaku13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku13.Value = Nothing
        '
        'lblKingaku14No
        '
        appearance73.TextHAlignAsString = "Center"
        appearance73.TextVAlignAsString = "Middle"
        Me.lblKingaku14No.Appearance = appearance73
        Me.lblKingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku14No.Location = New System.Drawing.Point(0, 78)
        Me.lblKingaku14No.Name = "lblKingaku14No"
        Me.lblKingaku14No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku14No.TabIndex = 195
        Me.lblKingaku14No.Text = "⑭"
        '
        'lblKingaku14x1
        '
        appearance74.TextHAlignAsString = "Left"
        appearance74.TextVAlignAsString = "Middle"
        Me.lblKingaku14x1.Appearance = appearance74
        Me.lblKingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku14x1.Location = New System.Drawing.Point(26, 78)
        Me.lblKingaku14x1.Name = "lblKingaku14x1"
        Me.lblKingaku14x1.Size = New System.Drawing.Size(342, 25)
        Me.lblKingaku14x1.TabIndex = 196
        Me.lblKingaku14x1.Text = "６．３％適用分"
        '
        'lblKingaku14x2
        '
        appearance75.TextHAlignAsString = "Center"
        appearance75.TextVAlignAsString = "Middle"
        Me.lblKingaku14x2.Appearance = appearance75
        Me.lblKingaku14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku14x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku14x2.Location = New System.Drawing.Point(370, 78)
        Me.lblKingaku14x2.Name = "lblKingaku14x2"
        Me.lblKingaku14x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku14x2.TabIndex = 197
        Me.lblKingaku14x2.Text = "旧税率"
        '
        'lblBango17
        '
        appearance76.TextHAlignAsString = "Center"
        appearance76.TextVAlignAsString = "Middle"
        Me.lblBango17.Appearance = appearance76
        Me.lblBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango17.Location = New System.Drawing.Point(552, 78)
        Me.lblBango17.Name = "lblBango17"
        Me.lblBango17.Size = New System.Drawing.Size(31, 25)
        Me.lblBango17.TabIndex = 198
        Me.lblBango17.Text = "14"
        '
        'txtKingaku14
        '
        Me.txtKingaku14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku14.Location = New System.Drawing.Point(586, 79)
        Me.txtKingaku14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku14.Name = "txtKingaku14"
        Me.txtKingaku14.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku14.TabIndex = 3
        Me.txtKingaku14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku14.Value = Nothing
        '
        'lblKingaku15No
        '
        appearance77.TextHAlignAsString = "Center"
        appearance77.TextVAlignAsString = "Middle"
        Me.lblKingaku15No.Appearance = appearance77
        Me.lblKingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku15No.Location = New System.Drawing.Point(0, 104)
        Me.lblKingaku15No.Name = "lblKingaku15No"
        Me.lblKingaku15No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku15No.TabIndex = 199
        Me.lblKingaku15No.Text = "⑮"
        '
        'lblKingaku15x1
        '
        appearance78.TextHAlignAsString = "Left"
        appearance78.TextVAlignAsString = "Middle"
        Me.lblKingaku15x1.Appearance = appearance78
        Me.lblKingaku15x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku15x1.Location = New System.Drawing.Point(26, 104)
        Me.lblKingaku15x1.Name = "lblKingaku15x1"
        Me.lblKingaku15x1.Size = New System.Drawing.Size(342, 25)
        Me.lblKingaku15x1.TabIndex = 200
        Me.lblKingaku15x1.Text = "６．２４％適用分"
        '
        'lblKingaku15x2
        '
        appearance79.TextHAlignAsString = "Center"
        appearance79.TextVAlignAsString = "Middle"
        Me.lblKingaku15x2.Appearance = appearance79
        Me.lblKingaku15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku15x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku15x2.Location = New System.Drawing.Point(370, 104)
        Me.lblKingaku15x2.Name = "lblKingaku15x2"
        Me.lblKingaku15x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku15x2.TabIndex = 201
        Me.lblKingaku15x2.Text = "軽減税率"
        '
        'lblBango18
        '
        appearance80.TextHAlignAsString = "Center"
        appearance80.TextVAlignAsString = "Middle"
        Me.lblBango18.Appearance = appearance80
        Me.lblBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango18.Location = New System.Drawing.Point(552, 104)
        Me.lblBango18.Name = "lblBango18"
        Me.lblBango18.Size = New System.Drawing.Size(31, 25)
        Me.lblBango18.TabIndex = 202
        Me.lblBango18.Text = "15"
        '
        'txtKingaku15
        '
        Me.txtKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku15.Location = New System.Drawing.Point(586, 105)
        Me.txtKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku15.Name = "txtKingaku15"
        Me.txtKingaku15.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku15.TabIndex = 4
        Me.txtKingaku15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku15.Value = Nothing
        '
        'lblKingaku16No
        '
        appearance81.TextHAlignAsString = "Center"
        appearance81.TextVAlignAsString = "Middle"
        Me.lblKingaku16No.Appearance = appearance81
        Me.lblKingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku16No.Location = New System.Drawing.Point(0, 130)
        Me.lblKingaku16No.Name = "lblKingaku16No"
        Me.lblKingaku16No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku16No.TabIndex = 203
        Me.lblKingaku16No.Text = "⑯"
        '
        'lblKingaku16x1
        '
        appearance82.TextHAlignAsString = "Left"
        appearance82.TextVAlignAsString = "Middle"
        Me.lblKingaku16x1.Appearance = appearance82
        Me.lblKingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku16x1.Location = New System.Drawing.Point(26, 130)
        Me.lblKingaku16x1.Name = "lblKingaku16x1"
        Me.lblKingaku16x1.Size = New System.Drawing.Size(342, 25)
        Me.lblKingaku16x1.TabIndex = 204
        Me.lblKingaku16x1.Text = "７．８％適用分"
        '
        'lblKingaku16x2
        '
        appearance83.TextHAlignAsString = "Center"
        appearance83.TextVAlignAsString = "Middle"
        Me.lblKingaku16x2.Appearance = appearance83
        Me.lblKingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku16x2.Location = New System.Drawing.Point(370, 130)
        Me.lblKingaku16x2.Name = "lblKingaku16x2"
        Me.lblKingaku16x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku16x2.TabIndex = 205
        Me.lblKingaku16x2.Text = "標準税率"
        '
        'lblBango19
        '
        appearance84.TextHAlignAsString = "Center"
        appearance84.TextVAlignAsString = "Middle"
        Me.lblBango19.Appearance = appearance84
        Me.lblBango19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango19.Location = New System.Drawing.Point(552, 130)
        Me.lblBango19.Name = "lblBango19"
        Me.lblBango19.Size = New System.Drawing.Size(31, 25)
        Me.lblBango19.TabIndex = 206
        Me.lblBango19.Text = "16"
        '
        'txtKingaku16
        '
        Me.txtKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku16.Location = New System.Drawing.Point(586, 131)
        Me.txtKingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku16.Name = "txtKingaku16"
        Me.txtKingaku16.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku16.TabIndex = 5
        Me.txtKingaku16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku16.Value = Nothing
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(25, 0)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 156)
        Me.JalnorexLine28.TabIndex = 207
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(369, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 156)
        Me.JalnorexLine29.TabIndex = 208
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(551, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 156)
        Me.JalnorexLine30.TabIndex = 209
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(583, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 156)
        Me.JalnorexLine31.TabIndex = 210
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(25, 26)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine32.TabIndex = 211
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(25, 52)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine33.TabIndex = 212
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(25, 78)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine34.TabIndex = 213
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(25, 104)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine35.TabIndex = 214
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(25, 130)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine36.TabIndex = 215
        Me.JalnorexLine36.TabStop = False
        '
        'pnlHenkanZeigaku
        '
        Me.pnlHenkanZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblKingaku17No)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblKingaku17x1)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblKingaku17x2)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblBango20)
        Me.pnlHenkanZeigaku.Controls.Add(Me.txtKingaku17)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblUchiwake1)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblKingaku18No)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblKingaku18)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblBango21)
        Me.pnlHenkanZeigaku.Controls.Add(Me.txtKingaku18)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblKingaku19No)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblKingaku19)
        Me.pnlHenkanZeigaku.Controls.Add(Me.lblBango22)
        Me.pnlHenkanZeigaku.Controls.Add(Me.txtKingaku19)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine27)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine37)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine38)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine39)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine40)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine41)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine25)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine24)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine42)
        Me.pnlHenkanZeigaku.Controls.Add(Me.JalnorexLine26)
        Me.pnlHenkanZeigaku.Location = New System.Drawing.Point(0, 564)
        Me.pnlHenkanZeigaku.Name = "pnlHenkanZeigaku"
        Me.pnlHenkanZeigaku.Size = New System.Drawing.Size(748, 78)
        Me.pnlHenkanZeigaku.TabIndex = 4
        '
        'lblKingaku17No
        '
        appearance85.TextHAlignAsString = "Center"
        appearance85.TextVAlignAsString = "Middle"
        Me.lblKingaku17No.Appearance = appearance85
        Me.lblKingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku17No.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku17No.Name = "lblKingaku17No"
        Me.lblKingaku17No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku17No.TabIndex = 216
        Me.lblKingaku17No.Text = "⑰"
        '
        'lblKingaku17x1
        '
        appearance86.TextHAlignAsString = "Left"
        appearance86.TextVAlignAsString = "Middle"
        Me.lblKingaku17x1.Appearance = appearance86
        Me.lblKingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku17x1.Location = New System.Drawing.Point(26, 0)
        Me.lblKingaku17x1.Name = "lblKingaku17x1"
        Me.lblKingaku17x1.Size = New System.Drawing.Size(342, 25)
        Me.lblKingaku17x1.TabIndex = 217
        Me.lblKingaku17x1.Text = "返還等対価に係る税額"
        '
        'lblKingaku17x2
        '
        appearance87.TextHAlignAsString = "Center"
        appearance87.TextVAlignAsString = "Middle"
        Me.lblKingaku17x2.Appearance = appearance87
        Me.lblKingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku17x2.Location = New System.Drawing.Point(370, 0)
        Me.lblKingaku17x2.Name = "lblKingaku17x2"
        Me.lblKingaku17x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku17x2.TabIndex = 218
        Me.lblKingaku17x2.Text = "※申告書（第一表）の⑤欄へ"
        '
        'lblBango20
        '
        appearance88.TextHAlignAsString = "Center"
        appearance88.TextVAlignAsString = "Middle"
        Me.lblBango20.Appearance = appearance88
        Me.lblBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango20.Location = New System.Drawing.Point(552, 0)
        Me.lblBango20.Name = "lblBango20"
        Me.lblBango20.Size = New System.Drawing.Size(31, 25)
        Me.lblBango20.TabIndex = 219
        Me.lblBango20.Text = "17"
        '
        'txtKingaku17
        '
        Me.txtKingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku17.Location = New System.Drawing.Point(586, 1)
        Me.txtKingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku17.Name = "txtKingaku17"
        Me.txtKingaku17.ReadOnly = True
        Me.txtKingaku17.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku17.TabIndex = 0
        Me.txtKingaku17.TabStop = False
        Me.txtKingaku17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku17.Value = Nothing
        '
        'lblUchiwake1
        '
        appearance89.TextHAlignAsString = "Center"
        appearance89.TextVAlignAsString = "Middle"
        Me.lblUchiwake1.Appearance = appearance89
        Me.lblUchiwake1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwake1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwake1.Location = New System.Drawing.Point(26, 26)
        Me.lblUchiwake1.Name = "lblUchiwake1"
        Me.lblUchiwake1.Size = New System.Drawing.Size(150, 51)
        Me.lblUchiwake1.TabIndex = 220
        Me.lblUchiwake1.Text = "内訳"
        '
        'lblKingaku18No
        '
        appearance90.TextHAlignAsString = "Center"
        appearance90.TextVAlignAsString = "Middle"
        Me.lblKingaku18No.Appearance = appearance90
        Me.lblKingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku18No.Location = New System.Drawing.Point(0, 26)
        Me.lblKingaku18No.Name = "lblKingaku18No"
        Me.lblKingaku18No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku18No.TabIndex = 221
        Me.lblKingaku18No.Text = "⑱"
        '
        'lblKingaku18
        '
        appearance91.TextHAlignAsString = "Left"
        appearance91.TextVAlignAsString = "Middle"
        Me.lblKingaku18.Appearance = appearance91
        Me.lblKingaku18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku18.Location = New System.Drawing.Point(178, 26)
        Me.lblKingaku18.Name = "lblKingaku18"
        Me.lblKingaku18.Size = New System.Drawing.Size(372, 25)
        Me.lblKingaku18.TabIndex = 222
        Me.lblKingaku18.Text = "売上げの返還等対価に係る税額"
        '
        'lblBango21
        '
        appearance92.TextHAlignAsString = "Center"
        appearance92.TextVAlignAsString = "Middle"
        Me.lblBango21.Appearance = appearance92
        Me.lblBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango21.Location = New System.Drawing.Point(552, 26)
        Me.lblBango21.Name = "lblBango21"
        Me.lblBango21.Size = New System.Drawing.Size(31, 25)
        Me.lblBango21.TabIndex = 223
        Me.lblBango21.Text = "18"
        '
        'txtKingaku18
        '
        Me.txtKingaku18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku18.Location = New System.Drawing.Point(586, 27)
        Me.txtKingaku18.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku18.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku18.Name = "txtKingaku18"
        Me.txtKingaku18.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku18.TabIndex = 1
        Me.txtKingaku18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku18.Value = Nothing
        '
        'lblKingaku19No
        '
        appearance93.TextHAlignAsString = "Center"
        appearance93.TextVAlignAsString = "Middle"
        Me.lblKingaku19No.Appearance = appearance93
        Me.lblKingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku19No.Location = New System.Drawing.Point(0, 52)
        Me.lblKingaku19No.Name = "lblKingaku19No"
        Me.lblKingaku19No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku19No.TabIndex = 224
        Me.lblKingaku19No.Text = "⑲"
        '
        'lblKingaku19
        '
        appearance94.TextHAlignAsString = "Left"
        appearance94.TextVAlignAsString = "Middle"
        Me.lblKingaku19.Appearance = appearance94
        Me.lblKingaku19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku19.Location = New System.Drawing.Point(178, 52)
        Me.lblKingaku19.Name = "lblKingaku19"
        Me.lblKingaku19.Size = New System.Drawing.Size(372, 25)
        Me.lblKingaku19.TabIndex = 225
        Me.lblKingaku19.Text = "特定課税仕入れの返還等対価に係る税額"
        '
        'lblBango22
        '
        appearance95.TextHAlignAsString = "Center"
        appearance95.TextVAlignAsString = "Middle"
        Me.lblBango22.Appearance = appearance95
        Me.lblBango22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango22.Location = New System.Drawing.Point(552, 52)
        Me.lblBango22.Name = "lblBango22"
        Me.lblBango22.Size = New System.Drawing.Size(31, 25)
        Me.lblBango22.TabIndex = 226
        Me.lblBango22.Text = "19"
        '
        'txtKingaku19
        '
        Me.txtKingaku19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku19.Location = New System.Drawing.Point(586, 53)
        Me.txtKingaku19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku19.Name = "txtKingaku19"
        Me.txtKingaku19.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku19.TabIndex = 2
        Me.txtKingaku19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku19.Value = Nothing
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(25, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine27.TabIndex = 227
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(369, 0)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine37.TabIndex = 228
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(551, 0)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine38.TabIndex = 229
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(583, 0)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine39.TabIndex = 230
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(25, 26)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine40.TabIndex = 231
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(25, 52)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine41.TabIndex = 232
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 77)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(748, 1)
        Me.JalnorexLine25.TabIndex = 233
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(177, 0)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine24.TabIndex = 234
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(745, 0)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine42.TabIndex = 235
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine26.TabIndex = 236
        Me.JalnorexLine26.TabStop = False
        '
        'pnlChihoShohizeigaku
        '
        Me.pnlChihoShohizeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20x1)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20x2)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20x3)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20x4)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblUchiwake2)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20No)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20x5)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20x5No1)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20x5No2)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20x5No3)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku20x5No4)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblBango23)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.txtKingaku20)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku21No1)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku21No2)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku21x1)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku21x2)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblBango24)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.txtKingaku21)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku22No1)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku22No2)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku22x1)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku22x2)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblBango25)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.txtKingaku22)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku23No1)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku23No2)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku23x1)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblKingaku23x2)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.lblBango26)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.txtKingaku23)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.JalnorexLine50)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.JalnorexLine43)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.JalnorexLine44)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.JalnorexLine45)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.JalnorexLine46)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.JalnorexLine47)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.JalnorexLine48)
        Me.pnlChihoShohizeigaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlChihoShohizeigaku.Location = New System.Drawing.Point(0, 646)
        Me.pnlChihoShohizeigaku.Name = "pnlChihoShohizeigaku"
        Me.pnlChihoShohizeigaku.Size = New System.Drawing.Size(748, 104)
        Me.pnlChihoShohizeigaku.TabIndex = 5
        '
        'lblKingaku20x1
        '
        appearance96.TextHAlignAsString = "Center"
        appearance96.TextVAlignAsString = "Middle"
        Me.lblKingaku20x1.Appearance = appearance96
        Me.lblKingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20x1.Location = New System.Drawing.Point(26, 1)
        Me.lblKingaku20x1.Name = "lblKingaku20x1"
        Me.lblKingaku20x1.Size = New System.Drawing.Size(150, 19)
        Me.lblKingaku20x1.TabIndex = 237
        Me.lblKingaku20x1.Text = "地方消費税の"
        '
        'lblKingaku20x2
        '
        appearance97.TextHAlignAsString = "Center"
        appearance97.TextVAlignAsString = "Middle"
        Me.lblKingaku20x2.Appearance = appearance97
        Me.lblKingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20x2.Location = New System.Drawing.Point(26, 21)
        Me.lblKingaku20x2.Name = "lblKingaku20x2"
        Me.lblKingaku20x2.Size = New System.Drawing.Size(150, 19)
        Me.lblKingaku20x2.TabIndex = 238
        Me.lblKingaku20x2.Text = "課税標準となる"
        '
        'lblKingaku20x3
        '
        appearance98.TextHAlignAsString = "Center"
        appearance98.TextVAlignAsString = "Middle"
        Me.lblKingaku20x3.Appearance = appearance98
        Me.lblKingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20x3.Location = New System.Drawing.Point(26, 41)
        Me.lblKingaku20x3.Name = "lblKingaku20x3"
        Me.lblKingaku20x3.Size = New System.Drawing.Size(150, 19)
        Me.lblKingaku20x3.TabIndex = 239
        Me.lblKingaku20x3.Text = "消費税額"
        '
        'lblKingaku20x4
        '
        appearance99.TextHAlignAsString = "Center"
        appearance99.TextVAlignAsString = "Middle"
        Me.lblKingaku20x4.Appearance = appearance99
        Me.lblKingaku20x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20x4.Location = New System.Drawing.Point(26, 61)
        Me.lblKingaku20x4.Name = "lblKingaku20x4"
        Me.lblKingaku20x4.Size = New System.Drawing.Size(150, 19)
        Me.lblKingaku20x4.TabIndex = 240
        Me.lblKingaku20x4.Text = "（注２）"
        '
        'lblUchiwake2
        '
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Middle"
        Me.lblUchiwake2.Appearance = appearance100
        Me.lblUchiwake2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiwake2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwake2.Location = New System.Drawing.Point(26, 81)
        Me.lblUchiwake2.Name = "lblUchiwake2"
        Me.lblUchiwake2.Size = New System.Drawing.Size(150, 22)
        Me.lblUchiwake2.TabIndex = 241
        Me.lblUchiwake2.Text = "内訳"
        '
        'lblKingaku20No
        '
        appearance101.TextHAlignAsString = "Center"
        appearance101.TextVAlignAsString = "Middle"
        Me.lblKingaku20No.Appearance = appearance101
        Me.lblKingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20No.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku20No.Name = "lblKingaku20No"
        Me.lblKingaku20No.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku20No.TabIndex = 242
        Me.lblKingaku20No.Text = "⑳"
        '
        'lblKingaku20x5
        '
        appearance102.TextHAlignAsString = "Center"
        appearance102.TextVAlignAsString = "Middle"
        Me.lblKingaku20x5.Appearance = appearance102
        Me.lblKingaku20x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20x5.Location = New System.Drawing.Point(178, 0)
        Me.lblKingaku20x5.Name = "lblKingaku20x5"
        Me.lblKingaku20x5.Size = New System.Drawing.Size(90, 25)
        Me.lblKingaku20x5.TabIndex = 243
        Me.lblKingaku20x5.Text = "差引税額"
        '
        'lblKingaku20x5No1
        '
        Me.lblKingaku20x5No1.BackColor = System.Drawing.Color.Transparent
        Me.lblKingaku20x5No1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20x5No1.Location = New System.Drawing.Point(270, 0)
        Me.lblKingaku20x5No1.Name = "lblKingaku20x5No1"
        Me.lblKingaku20x5No1.Size = New System.Drawing.Size(98, 25)
        Me.lblKingaku20x5No1.TabIndex = 244
        Me.lblKingaku20x5No1.Text = "⑪－⑰"
        Me.lblKingaku20x5No1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku20x5No2
        '
        appearance103.TextHAlignAsString = "Center"
        appearance103.TextVAlignAsString = "Middle"
        Me.lblKingaku20x5No2.Appearance = appearance103
        Me.lblKingaku20x5No2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x5No2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20x5No2.Location = New System.Drawing.Point(270, 0)
        Me.lblKingaku20x5No2.Name = "lblKingaku20x5No2"
        Me.lblKingaku20x5No2.Size = New System.Drawing.Size(98, 25)
        Me.lblKingaku20x5No2.TabIndex = 245
        Me.lblKingaku20x5No2.Text = ""
        '
        'lblKingaku20x5No3
        '
        Me.lblKingaku20x5No3.BackColor = System.Drawing.Color.Transparent
        Me.lblKingaku20x5No3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20x5No3.Location = New System.Drawing.Point(370, 0)
        Me.lblKingaku20x5No3.Name = "lblKingaku20x5No3"
        Me.lblKingaku20x5No3.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku20x5No3.TabIndex = 246
        Me.lblKingaku20x5No3.Text = "（㉑～㉓の合計）"
        Me.lblKingaku20x5No3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku20x5No4
        '
        appearance104.TextHAlignAsString = "Center"
        appearance104.TextVAlignAsString = "Middle"
        Me.lblKingaku20x5No4.Appearance = appearance104
        Me.lblKingaku20x5No4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x5No4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20x5No4.Location = New System.Drawing.Point(370, 0)
        Me.lblKingaku20x5No4.Name = "lblKingaku20x5No4"
        Me.lblKingaku20x5No4.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku20x5No4.TabIndex = 247
        Me.lblKingaku20x5No4.Text = ""
        '
        'lblBango23
        '
        appearance105.TextHAlignAsString = "Center"
        appearance105.TextVAlignAsString = "Middle"
        Me.lblBango23.Appearance = appearance105
        Me.lblBango23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango23.Location = New System.Drawing.Point(552, 0)
        Me.lblBango23.Name = "lblBango23"
        Me.lblBango23.Size = New System.Drawing.Size(31, 25)
        Me.lblBango23.TabIndex = 248
        Me.lblBango23.Text = "20"
        '
        'txtKingaku20
        '
        Me.txtKingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku20.Location = New System.Drawing.Point(586, 1)
        Me.txtKingaku20.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku20.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku20.Name = "txtKingaku20"
        Me.txtKingaku20.ReadOnly = True
        Me.txtKingaku20.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku20.TabIndex = 0
        Me.txtKingaku20.TabStop = False
        Me.txtKingaku20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku20.Value = Nothing
        '
        'lblKingaku21No1
        '
        Me.lblKingaku21No1.BackColor = System.Drawing.Color.Transparent
        Me.lblKingaku21No1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku21No1.Location = New System.Drawing.Point(0, 26)
        Me.lblKingaku21No1.Name = "lblKingaku21No1"
        Me.lblKingaku21No1.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku21No1.TabIndex = 249
        Me.lblKingaku21No1.Text = "㉑"
        Me.lblKingaku21No1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku21No2
        '
        appearance106.TextHAlignAsString = "Center"
        appearance106.TextVAlignAsString = "Middle"
        Me.lblKingaku21No2.Appearance = appearance106
        Me.lblKingaku21No2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku21No2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku21No2.Location = New System.Drawing.Point(0, 26)
        Me.lblKingaku21No2.Name = "lblKingaku21No2"
        Me.lblKingaku21No2.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku21No2.TabIndex = 250
        Me.lblKingaku21No2.Text = ""
        '
        'lblKingaku21x1
        '
        appearance107.TextHAlignAsString = "Left"
        appearance107.TextVAlignAsString = "Middle"
        Me.lblKingaku21x1.Appearance = appearance107
        Me.lblKingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku21x1.Location = New System.Drawing.Point(178, 26)
        Me.lblKingaku21x1.Name = "lblKingaku21x1"
        Me.lblKingaku21x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku21x1.TabIndex = 251
        Me.lblKingaku21x1.Text = "４％適用分"
        '
        'lblKingaku21x2
        '
        appearance108.TextHAlignAsString = "Center"
        appearance108.TextVAlignAsString = "Middle"
        Me.lblKingaku21x2.Appearance = appearance108
        Me.lblKingaku21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku21x2.Location = New System.Drawing.Point(370, 26)
        Me.lblKingaku21x2.Name = "lblKingaku21x2"
        Me.lblKingaku21x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku21x2.TabIndex = 252
        Me.lblKingaku21x2.Text = "旧税率"
        '
        'lblBango24
        '
        appearance109.TextHAlignAsString = "Center"
        appearance109.TextVAlignAsString = "Middle"
        Me.lblBango24.Appearance = appearance109
        Me.lblBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango24.Location = New System.Drawing.Point(552, 26)
        Me.lblBango24.Name = "lblBango24"
        Me.lblBango24.Size = New System.Drawing.Size(31, 25)
        Me.lblBango24.TabIndex = 253
        Me.lblBango24.Text = "21"
        '
        'txtKingaku21
        '
        Me.txtKingaku21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku21.Location = New System.Drawing.Point(586, 27)
        Me.txtKingaku21.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku21.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku21.Name = "txtKingaku21"
        Me.txtKingaku21.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku21.TabIndex = 1
        Me.txtKingaku21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku21.Value = Nothing
        '
        'lblKingaku22No1
        '
        Me.lblKingaku22No1.BackColor = System.Drawing.Color.Transparent
        Me.lblKingaku22No1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22No1.Location = New System.Drawing.Point(0, 52)
        Me.lblKingaku22No1.Name = "lblKingaku22No1"
        Me.lblKingaku22No1.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku22No1.TabIndex = 254
        Me.lblKingaku22No1.Text = "㉒"
        Me.lblKingaku22No1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku22No2
        '
        appearance110.TextHAlignAsString = "Center"
        appearance110.TextVAlignAsString = "Middle"
        Me.lblKingaku22No2.Appearance = appearance110
        Me.lblKingaku22No2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku22No2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22No2.Location = New System.Drawing.Point(0, 52)
        Me.lblKingaku22No2.Name = "lblKingaku22No2"
        Me.lblKingaku22No2.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku22No2.TabIndex = 255
        Me.lblKingaku22No2.Text = ""
        '
        'lblKingaku22x1
        '
        appearance111.TextHAlignAsString = "Left"
        appearance111.TextVAlignAsString = "Middle"
        Me.lblKingaku22x1.Appearance = appearance111
        Me.lblKingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22x1.Location = New System.Drawing.Point(178, 52)
        Me.lblKingaku22x1.Name = "lblKingaku22x1"
        Me.lblKingaku22x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku22x1.TabIndex = 256
        Me.lblKingaku22x1.Text = "６．３％適用分"
        '
        'lblKingaku22x2
        '
        appearance112.TextHAlignAsString = "Center"
        appearance112.TextVAlignAsString = "Middle"
        Me.lblKingaku22x2.Appearance = appearance112
        Me.lblKingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22x2.Location = New System.Drawing.Point(370, 52)
        Me.lblKingaku22x2.Name = "lblKingaku22x2"
        Me.lblKingaku22x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku22x2.TabIndex = 257
        Me.lblKingaku22x2.Text = "旧税率"
        '
        'lblBango25
        '
        appearance113.TextHAlignAsString = "Center"
        appearance113.TextVAlignAsString = "Middle"
        Me.lblBango25.Appearance = appearance113
        Me.lblBango25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango25.Location = New System.Drawing.Point(552, 52)
        Me.lblBango25.Name = "lblBango25"
        Me.lblBango25.Size = New System.Drawing.Size(31, 25)
        Me.lblBango25.TabIndex = 258
        Me.lblBango25.Text = "22"
        '
        'txtKingaku22
        '
        Me.txtKingaku22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku22.Location = New System.Drawing.Point(586, 53)
        Me.txtKingaku22.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku22.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku22.Name = "txtKingaku22"
        Me.txtKingaku22.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku22.TabIndex = 2
        Me.txtKingaku22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku22.Value = Nothing
        '
        'lblKingaku23No1
        '
        Me.lblKingaku23No1.BackColor = System.Drawing.Color.Transparent
        Me.lblKingaku23No1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23No1.Location = New System.Drawing.Point(0, 78)
        Me.lblKingaku23No1.Name = "lblKingaku23No1"
        Me.lblKingaku23No1.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku23No1.TabIndex = 259
        Me.lblKingaku23No1.Text = "㉓"
        Me.lblKingaku23No1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku23No2
        '
        appearance114.TextHAlignAsString = "Center"
        appearance114.TextVAlignAsString = "Middle"
        Me.lblKingaku23No2.Appearance = appearance114
        Me.lblKingaku23No2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku23No2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23No2.Location = New System.Drawing.Point(0, 78)
        Me.lblKingaku23No2.Name = "lblKingaku23No2"
        Me.lblKingaku23No2.Size = New System.Drawing.Size(25, 25)
        Me.lblKingaku23No2.TabIndex = 260
        Me.lblKingaku23No2.Text = ""
        '
        'lblKingaku23x1
        '
        appearance115.TextHAlignAsString = "Left"
        appearance115.TextVAlignAsString = "Middle"
        Me.lblKingaku23x1.Appearance = appearance115
        Me.lblKingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23x1.Location = New System.Drawing.Point(178, 78)
        Me.lblKingaku23x1.Name = "lblKingaku23x1"
        Me.lblKingaku23x1.Size = New System.Drawing.Size(190, 25)
        Me.lblKingaku23x1.TabIndex = 261
        Me.lblKingaku23x1.Text = "６．２４％及び７．８％適用分"
        '
        'lblKingaku23x2
        '
        appearance116.TextHAlignAsString = "Center"
        appearance116.TextVAlignAsString = "Middle"
        Me.lblKingaku23x2.Appearance = appearance116
        Me.lblKingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23x2.Location = New System.Drawing.Point(370, 78)
        Me.lblKingaku23x2.Name = "lblKingaku23x2"
        Me.lblKingaku23x2.Size = New System.Drawing.Size(180, 25)
        Me.lblKingaku23x2.TabIndex = 262
        Me.lblKingaku23x2.Text = "新税率"
        '
        'lblBango26
        '
        appearance117.TextHAlignAsString = "Center"
        appearance117.TextVAlignAsString = "Middle"
        Me.lblBango26.Appearance = appearance117
        Me.lblBango26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango26.Location = New System.Drawing.Point(552, 78)
        Me.lblBango26.Name = "lblBango26"
        Me.lblBango26.Size = New System.Drawing.Size(31, 25)
        Me.lblBango26.TabIndex = 263
        Me.lblBango26.Text = "23"
        '
        'txtKingaku23
        '
        Me.txtKingaku23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku23.Location = New System.Drawing.Point(586, 79)
        Me.txtKingaku23.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku23.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku23.Name = "txtKingaku23"
        Me.txtKingaku23.Size = New System.Drawing.Size(158, 24)
        Me.txtKingaku23.TabIndex = 3
        Me.txtKingaku23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku23.Value = Nothing
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(25, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 104)
        Me.JalnorexLine50.TabIndex = 264
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(369, 0)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 104)
        Me.JalnorexLine43.TabIndex = 265
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(551, 0)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 104)
        Me.JalnorexLine44.TabIndex = 266
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(583, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 104)
        Me.JalnorexLine45.TabIndex = 267
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(25, 26)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine46.TabIndex = 268
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(25, 52)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine47.TabIndex = 269
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(25, 78)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(723, 1)
        Me.JalnorexLine48.TabIndex = 270
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(0, 103)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(748, 1)
        Me.JalnorexLine49.TabIndex = 271
        Me.JalnorexLine49.TabStop = False
        '
        'lblComment1x1
        '
        appearance118.TextHAlignAsString = "Left"
        appearance118.TextVAlignAsString = "Middle"
        Me.lblComment1x1.Appearance = appearance118
        Me.lblComment1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment1x1.Location = New System.Drawing.Point(0, 756)
        Me.lblComment1x1.Name = "lblComment1x1"
        Me.lblComment1x1.Size = New System.Drawing.Size(60, 20)
        Me.lblComment1x1.TabIndex = 272
        Me.lblComment1x1.Text = "（注１）"
        '
        'lblComment1x2
        '
        appearance119.TextHAlignAsString = "Left"
        appearance119.TextVAlignAsString = "Middle"
        Me.lblComment1x2.Appearance = appearance119
        Me.lblComment1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment1x2.Location = New System.Drawing.Point(62, 756)
        Me.lblComment1x2.Name = "lblComment1x2"
        Me.lblComment1x2.Size = New System.Drawing.Size(686, 20)
        Me.lblComment1x2.TabIndex = 273
        Me.lblComment1x2.Text = "②～⑦欄は、旧税率が適用された取引がある場合に記載します。"
        '
        'lblComment2x1
        '
        appearance120.TextHAlignAsString = "Left"
        appearance120.TextVAlignAsString = "Middle"
        Me.lblComment2x1.Appearance = appearance120
        Me.lblComment2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment2x1.Location = New System.Drawing.Point(0, 778)
        Me.lblComment2x1.Name = "lblComment2x1"
        Me.lblComment2x1.Size = New System.Drawing.Size(60, 20)
        Me.lblComment2x1.TabIndex = 274
        Me.lblComment2x1.Text = "（注２）"
        '
        'lblComment2x2
        '
        Me.lblComment2x2.BackColor = System.Drawing.Color.Transparent
        Me.lblComment2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment2x2.Location = New System.Drawing.Point(62, 778)
        Me.lblComment2x2.Name = "lblComment2x2"
        Me.lblComment2x2.Size = New System.Drawing.Size(686, 20)
        Me.lblComment2x2.TabIndex = 275
        Me.lblComment2x2.Text = "⑧～⑩欄は、一般課税により申告する場合で、"
        Me.lblComment2x2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblComment2x3
        '
        appearance121.TextHAlignAsString = "Left"
        appearance121.TextVAlignAsString = "Middle"
        Me.lblComment2x3.Appearance = appearance121
        Me.lblComment2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment2x3.Location = New System.Drawing.Point(62, 800)
        Me.lblComment2x3.Name = "lblComment2x3"
        Me.lblComment2x3.Size = New System.Drawing.Size(686, 20)
        Me.lblComment2x3.TabIndex = 276
        Me.lblComment2x3.Text = "課税売上割合が９５％未満、かつ、特定課税仕入れがある"
        '
        'lblComment2x4
        '
        appearance122.TextHAlignAsString = "Left"
        appearance122.TextVAlignAsString = "Middle"
        Me.lblComment2x4.Appearance = appearance122
        Me.lblComment2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment2x4.Location = New System.Drawing.Point(62, 822)
        Me.lblComment2x4.Name = "lblComment2x4"
        Me.lblComment2x4.Size = New System.Drawing.Size(686, 20)
        Me.lblComment2x4.TabIndex = 277
        Me.lblComment2x4.Text = "事業者のみ記載します。"
        '
        'frmShz10PerKazeihyojun
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 2
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz10PerKazeihyojun"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlTokureiKeisan.ResumeLayout(False)
        Me.pnlKazeiHyojungaku.ResumeLayout(False)
        Me.pnlGokeigaku.ResumeLayout(False)
        Me.pnlShohizeigaku.ResumeLayout(False)
        Me.pnlHenkanZeigaku.ResumeLayout(False)
        Me.pnlChihoShohizeigaku.ResumeLayout(False)
        CType(Me.txtKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
