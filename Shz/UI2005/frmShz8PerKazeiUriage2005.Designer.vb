Partial Public Class frmShz8PerKazeiUriage
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiUriageShotokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lineY9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShotoku1x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lineY11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineY8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineY7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineY6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineY4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineY3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineY1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineY2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineY12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShotoku1x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto3x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku2x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto1x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto2x7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku2x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto3x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto1x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto2x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto3x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto1x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto2x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyomuyoShisanNoShotokuJoto1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku1x8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku1x7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku1x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku1x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku1x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku2x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku2x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku1x7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku1x6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku1x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku1x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiHyojunGakuNoKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKazeiUriageKingaku15x2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku15x2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku14x2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku14x2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingakuC3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingakuB3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingakuC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingakuB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiUriageKingaku12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku9C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku13B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageZeikomi15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageZeikomi14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.linKazeiUriageZeikomi15Shiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageZeikomi15Shiki3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.linKazeiUriageZeikomi14Shiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageZeikomi15Shiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageZeikomi14Shiki3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageZeikomi15Shiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageZeikomi14Shiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku15x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageZeikomi14Shiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKazeiUriageKariuke15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiUriageKariuke15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKariuke15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku15x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKazeiUriageKariuke14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiUriageKariuke14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKariuke14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku14x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lineY10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderKingakuA = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiUriageKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku6C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiUriageKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiUriageKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHeaderKingakuC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKingakuB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHeaderKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.gpbKazeiUriageZeiTekiyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKazeiUriageZeiTekiyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optKazeiUriageZeiTekiyoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKazeiUriageZeiTekiyoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlBase.SuspendLayout()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtKazeiUriageShotokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku13B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageZeikomi15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageZeikomi14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiUriageKariuke15.SuspendLayout()
        CType(Me.txtKazeiUriageKariuke15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKazeiUriageKariuke14.SuspendLayout()
        CType(Me.txtKazeiUriageKariuke14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKazeiUriageZeiTekiyoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKazeiUriageZeiTekiyoKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 2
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
        'lblTitle
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(850, 15)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "課税売上高計算表"
        '
        'pnlBase
        '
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
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageShotokuName)
        Me.pnlInput1.Controls.Add(Me.lineY9)
        Me.pnlInput1.Controls.Add(Me.lblShotoku1x5)
        Me.pnlInput1.Controls.Add(Me.lineY11)
        Me.pnlInput1.Controls.Add(Me.lineY8)
        Me.pnlInput1.Controls.Add(Me.lineY7)
        Me.pnlInput1.Controls.Add(Me.lineY6)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput1.Controls.Add(Me.lineY4)
        Me.pnlInput1.Controls.Add(Me.lineY3)
        Me.pnlInput1.Controls.Add(Me.lineY1)
        Me.pnlInput1.Controls.Add(Me.lineY2)
        Me.pnlInput1.Controls.Add(Me.lineY12)
        Me.pnlInput1.Controls.Add(Me.lblShotoku1x4)
        Me.pnlInput1.Controls.Add(Me.lblShotoku1x3)
        Me.pnlInput1.Controls.Add(Me.lblShotoku1x2)
        Me.pnlInput1.Controls.Add(Me.lblShotoku1x1)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x5)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x5)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x6)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x7)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x5)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x4)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x5)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x4)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x6)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x4)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x3)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x4)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x3)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x5)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x3)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x2)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x3)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x2)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x4)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x3)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x2)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x2)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto3x1)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x2)
        Me.pnlInput1.Controls.Add(Me.lblShotoku2x1)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto2x1)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku2x1)
        Me.pnlInput1.Controls.Add(Me.lblGyomuyoShisanNoShotokuJoto1x1)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x8)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x7)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x6)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x5)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x4)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x3)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x2)
        Me.pnlInput1.Controls.Add(Me.lblFudosanShotoku1x1)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x5)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x4)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x3)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x2)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku2x1)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x7)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x6)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x5)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x4)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x3)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x2)
        Me.pnlInput1.Controls.Add(Me.lblJigyoShotoku1x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiHyojunGakuNoKeisan)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku15x2x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku15x2x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku14x2x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku14x2x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku13)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuC3)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuB3)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuC2)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuB2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku12C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku12B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku9C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku9B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku13C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku13B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku13)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku16No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku15No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku14No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku13No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku16x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput1.Controls.Add(Me.lblYen4)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku16)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku15)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku14)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageZeikomi15)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageZeikomi14)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput1.Controls.Add(Me.linKazeiUriageZeikomi15Shiki)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageZeikomi15Shiki3)
        Me.pnlInput1.Controls.Add(Me.linKazeiUriageZeikomi14Shiki)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageZeikomi15Shiki2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageZeikomi14Shiki3)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageZeikomi15Shiki1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageZeikomi14Shiki2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku15x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageZeikomi14Shiki1)
        Me.pnlInput1.Controls.Add(Me.pnlKazeiUriageKariuke15)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku14x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku15x3)
        Me.pnlInput1.Controls.Add(Me.pnlKazeiUriageKariuke14)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku14x3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput1.Controls.Add(Me.lineY10)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine32)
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
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuA)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingaku)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku5x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku2x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku4x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku1x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku12)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku6x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku9)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku11)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku6x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku8)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku3x2)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku10)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku5x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku7)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku3x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku4x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku2x1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku1x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine5)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku4)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku6C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku3C)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku6B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku3B)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku5)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku2)
        Me.pnlInput1.Controls.Add(Me.lblYen3)
        Me.pnlInput1.Controls.Add(Me.lblYen2)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku12)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku9)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku6)
        Me.pnlInput1.Controls.Add(Me.lblYen1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku3)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku11)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku8)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku10)
        Me.pnlInput1.Controls.Add(Me.txtKazeiUriageKingaku7)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku12No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku8No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku11No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku7No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku4No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku10No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku6No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku3No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku9No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku5No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku2No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiUriageKingaku1No)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine11)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuC1)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingakuB1)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKomoku)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput1.Location = New System.Drawing.Point(1, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(1067, 927)
        Me.pnlInput1.TabIndex = 1
        '
        'txtKazeiUriageShotokuName
        '
        Me.txtKazeiUriageShotokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageShotokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageShotokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKazeiUriageShotokuName.Location = New System.Drawing.Point(19, 328)
        Me.txtKazeiUriageShotokuName.MaxLength = 6
        Me.txtKazeiUriageShotokuName.Multiline = True
        Me.txtKazeiUriageShotokuName.Name = "txtKazeiUriageShotokuName"
        Me.txtKazeiUriageShotokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(1) {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageShotokuName.Size = New System.Drawing.Size(21, 50)
        Me.txtKazeiUriageShotokuName.TabIndex = 10
        '
        'lineY9
        '
        Me.lineY9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.lineY9.Location = New System.Drawing.Point(1, 455)
        Me.lineY9.Name = "lineY9"
        Me.lineY9.Size = New System.Drawing.Size(1064, 1)
        Me.lineY9.TabIndex = 63
        Me.lineY9.TabStop = False
        '
        'lblShotoku1x5
        '
        Appearance3.TextHAlignAsString = "Center"
        Me.lblShotoku1x5.Appearance = Appearance3
        Me.lblShotoku1x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1x5.Location = New System.Drawing.Point(19, 438)
        Me.lblShotoku1x5.Name = "lblShotoku1x5"
        Me.lblShotoku1x5.Size = New System.Drawing.Size(19, 18)
        Me.lblShotoku1x5.TabIndex = 1870
        Me.lblShotoku1x5.Text = "る"
        '
        'lineY11
        '
        Me.lineY11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.lineY11.Location = New System.Drawing.Point(73, 541)
        Me.lineY11.Name = "lineY11"
        Me.lineY11.Size = New System.Drawing.Size(994, 1)
        Me.lineY11.TabIndex = 1777
        Me.lineY11.TabStop = False
        '
        'lineY8
        '
        Me.lineY8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.lineY8.Location = New System.Drawing.Point(74, 412)
        Me.lineY8.Name = "lineY8"
        Me.lineY8.Size = New System.Drawing.Size(994, 1)
        Me.lineY8.TabIndex = 1777
        Me.lineY8.TabStop = False
        '
        'lineY7
        '
        Me.lineY7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.lineY7.Location = New System.Drawing.Point(74, 369)
        Me.lineY7.Name = "lineY7"
        Me.lineY7.Size = New System.Drawing.Size(992, 1)
        Me.lineY7.TabIndex = 1778
        Me.lineY7.TabStop = False
        '
        'lineY6
        '
        Me.lineY6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.lineY6.Location = New System.Drawing.Point(1, 326)
        Me.lineY6.Name = "lineY6"
        Me.lineY6.Size = New System.Drawing.Size(1064, 1)
        Me.lineY6.TabIndex = 63
        Me.lineY6.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine13.Location = New System.Drawing.Point(73, 283)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(994, 1)
        Me.JalnorexLine13.TabIndex = 1777
        Me.JalnorexLine13.TabStop = False
        '
        'lineY4
        '
        Me.lineY4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.lineY4.Location = New System.Drawing.Point(73, 240)
        Me.lineY4.Name = "lineY4"
        Me.lineY4.Size = New System.Drawing.Size(992, 1)
        Me.lineY4.TabIndex = 1778
        Me.lineY4.TabStop = False
        '
        'lineY3
        '
        Me.lineY3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.lineY3.Location = New System.Drawing.Point(1, 197)
        Me.lineY3.Name = "lineY3"
        Me.lineY3.Size = New System.Drawing.Size(1064, 1)
        Me.lineY3.TabIndex = 63
        Me.lineY3.TabStop = False
        '
        'lineY1
        '
        Me.lineY1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.lineY1.Location = New System.Drawing.Point(73, 111)
        Me.lineY1.Name = "lineY1"
        Me.lineY1.Size = New System.Drawing.Size(992, 1)
        Me.lineY1.TabIndex = 1778
        Me.lineY1.TabStop = False
        '
        'lineY2
        '
        Me.lineY2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.lineY2.Location = New System.Drawing.Point(73, 154)
        Me.lineY2.Name = "lineY2"
        Me.lineY2.Size = New System.Drawing.Size(994, 1)
        Me.lineY2.TabIndex = 1777
        Me.lineY2.TabStop = False
        '
        'lineY12
        '
        Me.lineY12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
