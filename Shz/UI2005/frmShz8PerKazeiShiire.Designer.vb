Partial Class frmShz8PerKazeiShiire
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lineY15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiHyojunGakuNoKeisan1x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan2x7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan2x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan2x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan1x8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan1x7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan1x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan1x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiHyojunGakuNoKeisan1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiShiireKingaku1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiShiireKingaku2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiShiireKingaku3x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiShiireKingaku3x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiShiireKingaku3x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiShiireKingaku12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku9C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku13B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiShiireKingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShiireKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireZeikomi15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireZeikomi14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiShiireKingaku15x2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku15x2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linKazeiShiireZeikomi15Shiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiShiireKingaku14x2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku14x2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireZeikomi15Shiki3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linKazeiShiireZeikomi14Shiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiShiireZeikomi15Shiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireZeikomi14Shiki3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireZeikomi15Shiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireZeikomi14Shiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku15x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireZeikomi14Shiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlKazeiShiireKaribarai15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKazeiShiireKaribarai15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiShiireKaribarai15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku15x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlKazeiShiireKaribarai14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKazeiShiireKaribarai14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiShiireKaribarai14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku14x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShiireShotokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lineY6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lineY2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHeaderKingakuC3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderKingakuB3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderKingakuA = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblShotoku1x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto3x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku2x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto1x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto2x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku2x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto3x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto1x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku2x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku2x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto3x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto1x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGyomuyoShisanNoShotokuJoto1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku1x7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku1x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku1x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku1x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudosanShotoku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku2x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku2x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku1x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku1x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku1x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoShotoku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiShiireKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiShiireKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiShiireKingaku6C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiShiireKingaku3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiShiireKingaku6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiShiireKingaku3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiShiireKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiShiireKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShiireKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShiireKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiShiireKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiShiireKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblHeaderKingakuC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderKingakuC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderKingakuB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderKingakuB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHeaderKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.gpbKazeiShiireZeiTekiyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblKazeiShiireZeiTekiyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.optKazeiShiireZeiTekiyoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKazeiShiireZeiTekiyoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlBase.SuspendLayout()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtKazeiShiireKingaku12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku13B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireZeikomi15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireZeikomi14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiShiireKaribarai15.SuspendLayout()
        CType(Me.txtKazeiShiireKaribarai15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiShiireKaribarai14.SuspendLayout()
        CType(Me.txtKazeiShiireKaribarai14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireShotokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku6C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKazeiShiireZeiTekiyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKazeiShiireZeiTekiyoKbn.SuspendLayout()
        Me.SuspendLayout()
        'btnAffirmation
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 2
        'uclFixGuide
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 858
        Me.uclFixGuide.TabStop = False
        'lblTitle
        appearance100.TextHAlignAsString = "Center"
        Me.lblTitle.Appearance = appearance100
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(850, 15)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "課税仕入高計算表"
        'pnlBase
        Me.pnlBase.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Location = New System.Drawing.Point(5, 55)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(841, 460)
        Me.pnlBase.TabIndex = 1
        'pnlInput1
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.lineY15)
        Me.pnlInput1.Controls.Add(Me.lineY14)
        Me.pnlInput1.Controls.Add(Me.lineY12)
        Me.pnlInput1.Controls.Add(Me.lineY4)
        Me.pnlInput1.Controls.Add(Me.lineY1)
        Me.pnlInput1.Controls.Add(Me.lineY3)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan1x5)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan2x7)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan2x6)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan2x5)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan2x4)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan2x3)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan2x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan2x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan1x8)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan1x7)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan1x6)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan1x4)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan1x3)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan1x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan1x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku1x3)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku2x3)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku3x5)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku3x3)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku3x4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku12C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku12B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku9C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku9B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku13C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku13B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku13)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku16No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku15No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku14No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku13No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku16x1)
        Me.pnlInput1.Controls.Add(Me.lblYen4)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku16)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku15)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku14)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireZeikomi15)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireZeikomi14)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku15x2x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku15x2x1)
        Me.pnlInput1.Controls.Add(Me.linKazeiShiireZeikomi15Shiki)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku14x2x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku14x2x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireZeikomi15Shiki3)
        Me.pnlInput1.Controls.Add(Me.linKazeiShiireZeikomi14Shiki)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireZeikomi15Shiki2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireZeikomi14Shiki3)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireZeikomi15Shiki1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireZeikomi14Shiki2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku15x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireZeikomi14Shiki1)
        Me.pnlInput1.Controls.Add(Me.pnlKazeiShiireKaribarai15)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku14x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku15x3)
        Me.pnlInput1.Controls.Add(Me.pnlKazeiShiireKaribarai14)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku14x3)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireShotokuName)
        Me.pnlInput1.Controls.Add(Me.lineY6)
        Me.pnlInput1.Controls.Add(Me.lineY11)
        Me.pnlInput1.Controls.Add(Me.lineY8)
        Me.pnlInput1.Controls.Add(Me.lineY13)
        Me.pnlInput1.Controls.Add(Me.lineY9)
        Me.pnlInput1.Controls.Add(Me.lineY10)
        Me.pnlInput1.Controls.Add(Me.lineY7)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput1.Controls.Add(Me.lineY5)
        Me.pnlInput1.Controls.Add(Me.lineY2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine7)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine30)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuC3)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuB3)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuA)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingaku)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku5x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku2x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku4x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku1x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku13)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku12)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku6x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku9)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku11)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku6x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku8)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku3x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku10)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku5x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku7)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku3x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku4x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku2x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku1x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput1.Controls.Add(Me.lblShotoku1x4)
        Me.pnlInput1.Controls.Add(Me.lblShotoku1x3)
        Me.pnlInput1.Controls.Add(Me.lblShotoku1x2)
        Me.pnlInput1.Controls.Add(Me.lblShotoku1x1)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x5)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x6)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x6)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x5)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x6)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x4)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x5)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x5)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x4)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x5)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x3)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x4)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x4)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x3)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x4)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x2)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x3)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x3)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x2)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x3)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x1)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x2)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x2)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x1)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x2)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x1)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x1)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x1)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x7)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x6)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x5)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x4)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x3)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x2)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x1)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x6)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x5)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x4)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x3)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x2)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x1)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x6)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x5)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x4)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x3)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x2)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine5)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku4)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku6C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku3C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku6B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku3B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku5)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2)
        Me.pnlInput1.Controls.Add(Me.lblYen3)
        Me.pnlInput1.Controls.Add(Me.lblYen2)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku12)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku9)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku6)
        Me.pnlInput1.Controls.Add(Me.lblYen1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku3)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku11)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku8)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku10)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku7)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku12No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku8No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku11No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku7No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku4No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku10No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku6No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku3No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku9No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku5No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku2No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku1No)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine11)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuC2)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuC1)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuB2)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuB1)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKomoku)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput1.Location = New System.Drawing.Point(1, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(1067, 927)
        Me.pnlInput1.TabIndex = 1
        'lineY15
        Me.lineY15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.lineY15.Location = New System.Drawing.Point(75, 885)
        Me.lineY15.Name = "lineY15"
        Me.lineY15.Size = New System.Drawing.Size(991, 1)
        Me.lineY15.TabIndex = 1801
        Me.lineY15.TabStop = False
        'lineY14
        Me.lineY14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.lineY14.Location = New System.Drawing.Point(74, 756)
        Me.lineY14.Name = "lineY14"
        Me.lineY14.Size = New System.Drawing.Size(991, 1)
        Me.lineY14.TabIndex = 1801
        Me.lineY14.TabStop = False
        'lineY12
        Me.lineY12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.lineY12.Location = New System.Drawing.Point(1, 584)
        Me.lineY12.Name = "lineY12"
        Me.lineY12.Size = New System.Drawing.Size(1064, 1)
        Me.lineY12.TabIndex = 63
        Me.lineY12.TabStop = False
        'lineY4
        Me.lineY4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.lineY4.Location = New System.Drawing.Point(73, 240)
        Me.lineY4.Name = "lineY4"
        Me.lineY4.Size = New System.Drawing.Size(992, 1)
        Me.lineY4.TabIndex = 1778
        Me.lineY4.TabStop = False
        'lineY1
        Me.lineY1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.lineY1.Location = New System.Drawing.Point(74, 111)
        Me.lineY1.Name = "lineY1"
        Me.lineY1.Size = New System.Drawing.Size(992, 1)
        Me.lineY1.TabIndex = 1778
        Me.lineY1.TabStop = False
        'lineY3
        Me.lineY3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.lineY3.Location = New System.Drawing.Point(1, 197)
        Me.lineY3.Name = "lineY3"
        Me.lineY3.Size = New System.Drawing.Size(1064, 1)
        Me.lineY3.TabIndex = 63
        Me.lineY3.TabStop = False
        'lblKazeiHyojunGakuNoKeisan1x5
        Me.lblKazeiHyojunGakuNoKeisan1x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan1x5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan1x5.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan1x5.Location = New System.Drawing.Point(19, 794)
        Me.lblKazeiHyojunGakuNoKeisan1x5.Name = "lblKazeiHyojunGakuNoKeisan1x5"
        Me.lblKazeiHyojunGakuNoKeisan1x5.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan1x5.TabIndex = 1818
        Me.lblKazeiHyojunGakuNoKeisan1x5.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan1x5.Text = "れ"
        Me.lblKazeiHyojunGakuNoKeisan1x5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblKazeiHyojunGakuNoKeisan2x7
        Me.lblKazeiHyojunGakuNoKeisan2x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
