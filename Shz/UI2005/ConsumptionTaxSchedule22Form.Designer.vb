Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmShzVR030Fuhyo22
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim lblTitle2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblFhyo2_2Kingaku23x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblFhyo2_2Kingaku23x1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblFhyo2_2Kingaku23No1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.pnlLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblFhyo2_2Kingaku23x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku23x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku23No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku23No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku25x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku25x6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku25x6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku25x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku25x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku25x8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku25x8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku25x7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku25x10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku25x10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku25x9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku25x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku24x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24x6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku24x6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24x10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku24x8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku24x10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24x8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24x9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24x7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku24x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine78 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku21No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiUriageRateNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku22No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku16x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageRate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku14x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku14x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku16x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKobetsuTaiou = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku17No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku18No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku18x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku18x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku19No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku19x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku19x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku19x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku20No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku20x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku20x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku20x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKojogakuThosei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKojogakuThosei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku21No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku21x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku21x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku22No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku22x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku22x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblSasihiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku24x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku25x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku25No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku25No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku26No2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2_2Kingaku26No1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2_2Kingaku26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiWari2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiWari1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriage2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriage1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2_2Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtFhyo2_2Kingaku23A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku23X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku23C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku23B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine77 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo2_2Kingaku9C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageRate = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku12X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku11X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblZeiritsuA2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo2_2Kingaku1X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo2_2Kingaku1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine141 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine140 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo2_2Kingaku26X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku25X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku24X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku22X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku21X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku20X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku19X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku18X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku17X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku16X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku15X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku14X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku13X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku10X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku9X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku7X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku4X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku26C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku25C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku24C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku22C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku21C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku20C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku19C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku18C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku17C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku16C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku15C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku14C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku10C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku26B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku25B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku24B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku22B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku21B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku20B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku19B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku18B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku17B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku16B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku15B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku14B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku10B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku9A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblTotalX1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTotalX2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuA1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo2_2Kingaku25A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku24A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku26A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku22A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku21A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku18A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku17A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku14A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku10A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2_2Kingaku20A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku19A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku15A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2_2Kingaku16A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine119 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine126 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine133 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine120 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine127 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine134 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine121 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine128 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine135 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine122 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine129 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine136 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine123 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine130 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine137 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine74 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine124 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine131 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine138 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine125 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine132 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine139 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine73 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine75 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine76 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlMain.SuspendLayout()
        Me.pnlLabel.SuspendLayout()
        Me.pnlKingaku.SuspendLayout()
        CType(Me.txtFhyo2_2Kingaku23A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku23X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku23C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku23B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku12X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku11X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku26X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku25X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku24X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku22X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku21X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku20X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku19X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku18X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku17X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku16X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku15X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku14X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku13X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku10X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku9X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku7X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku4X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku26C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku25C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku24C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku22C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku21C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku20C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku19C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku18C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku17C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku16C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku15C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku14C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku10C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku26B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku25B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku24B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku22B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku21B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku20B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku19B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku18B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku17B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku16B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku15B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku14B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku10B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku9A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku25A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku24A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku26A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku22A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku21A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku18A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku17A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku14A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku10A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku20A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku19A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku15A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2_2Kingaku16A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 69
        '
        'lblTitle2
        '
        lblTitle2_Appearance.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = lblTitle2_Appearance
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(8, 28)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(456, 16)
        Me.lblTitle2.TabIndex = 538
        Me.lblTitle2.Text = "付表２－２　課税売上割合・控除対象仕入税額等の計算表"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.pnlLabel)
        Me.pnlMain.Controls.Add(Me.pnlKingaku)
        Me.pnlMain.Location = New System.Drawing.Point(2, 68)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(846, 436)
        Me.pnlMain.TabIndex = 0
        '
        'pnlLabel
        '
        Me.pnlLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku23x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku23x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku23No2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku23No1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24No2)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine35)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine67)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine41)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x6x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x6x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x5)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x3)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x8x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x8x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x7)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x10x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x10x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x9)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x4)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24No1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine66)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x6x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x6x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x3)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x10x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x8x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x10x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x8x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x9)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x5)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x7)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x4)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine78)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku21No2)
        Me.pnlLabel.Controls.Add(Me.lblKazeiUriageRateNo)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku12No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku11No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku11)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku22No2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku16x3)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku1No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku1)
        Me.pnlLabel.Controls.Add(Me.lblKomoku)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine63)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku2No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku2)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine62)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku3No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku3x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku3x1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku4)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine61)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine58)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku4No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku5No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku5)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku6No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku6)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine57)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku7No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku7)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine3)
        Me.pnlLabel.Controls.Add(Me.lblKazeiUriageRate2)
        Me.pnlLabel.Controls.Add(Me.lblKazeiUriageRate1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine55)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku9No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku9)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine12)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku10No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku10)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine54)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku13No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku13)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine53)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku14No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku14x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku14x2)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine38)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku15No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku15)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine19)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku16No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku16x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku16x1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine47)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku17)
        Me.pnlLabel.Controls.Add(Me.lblKobetsuTaiou)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine52)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku17No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku18No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku18x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku18x1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine48)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine46)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku19No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku19x3)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku19x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku19x1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine45)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku20No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku20x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku20x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku20x3)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine43)
        Me.pnlLabel.Controls.Add(Me.lblKojogakuThosei2)
        Me.pnlLabel.Controls.Add(Me.lblKojogakuThosei1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku21No1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku21x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku21x1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine36)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku22No1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku22x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku22x1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine25)
        Me.pnlLabel.Controls.Add(Me.lblSasihiki)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku24x1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine34)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25No2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku25No1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine26)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku26No2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku26No1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku26)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine39)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine42)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine50)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine51)
        Me.pnlLabel.Controls.Add(Me.lblKazeiWari2)
        Me.pnlLabel.Controls.Add(Me.lblKazeiWari1)
        Me.pnlLabel.Controls.Add(Me.lblKazeiUriage2)
        Me.pnlLabel.Controls.Add(Me.lblKazeiUriage1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine40)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine60)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine65)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine44)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine37)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_2Kingaku12)
        Me.pnlLabel.Location = New System.Drawing.Point(1, 1)
        Me.pnlLabel.Name = "pnlLabel"
        Me.pnlLabel.Size = New System.Drawing.Size(368, 1110)
        Me.pnlLabel.TabIndex = 1
        '
        'lblFhyo2_2Kingaku23x2
        '
        lblFhyo2_2Kingaku23x2_Appearance.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku23x2.Appearance = lblFhyo2_2Kingaku23x2_Appearance
        Me.lblFhyo2_2Kingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku23x2.JustifyFull = True
        Me.lblFhyo2_2Kingaku23x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku23x2.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku23x2.Location = New System.Drawing.Point(35, 965)
        Me.lblFhyo2_2Kingaku23x2.Name = "lblFhyo2_2Kingaku23x2"
        Me.lblFhyo2_2Kingaku23x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku23x2.TabIndex = 989
        Me.lblFhyo2_2Kingaku23x2.Text = "に供した（譲渡した）場合の加算額"
        '
        'lblFhyo2_2Kingaku23x1
        '
        lblFhyo2_2Kingaku23x1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_2Kingaku23x1.Appearance = lblFhyo2_2Kingaku23x1_Appearance
        Me.lblFhyo2_2Kingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku23x1.JustifyFull = True
        Me.lblFhyo2_2Kingaku23x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku23x1.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku23x1.Location = New System.Drawing.Point(35, 945)
        Me.lblFhyo2_2Kingaku23x1.Name = "lblFhyo2_2Kingaku23x1"
        Me.lblFhyo2_2Kingaku23x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_2Kingaku23x1.TabIndex = 988
        Me.lblFhyo2_2Kingaku23x1.Text = "居住用賃貸建物を課税賃貸用"
        '
        'lblFhyo2_2Kingaku23No2
        '
        Me.lblFhyo2_2Kingaku23No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku23No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku23No2.IsEllipse = True
        Me.lblFhyo2_2Kingaku23No2.Location = New System.Drawing.Point(351, 959)
        Me.lblFhyo2_2Kingaku23No2.Name = "lblFhyo2_2Kingaku23No2"
        Me.lblFhyo2_2Kingaku23No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku23No2.TabIndex = 987
        Me.lblFhyo2_2Kingaku23No2.TabStop = False
        Me.lblFhyo2_2Kingaku23No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku23No1
        '
        lblFhyo2_2Kingaku23No1_Appearance.TextHAlignAsString = "Center"
        lblFhyo2_2Kingaku23No1_Appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku23No1.Appearance = lblFhyo2_2Kingaku23No1_Appearance
        Me.lblFhyo2_2Kingaku23No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku23No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku23No1.Location = New System.Drawing.Point(348, 945)
        Me.lblFhyo2_2Kingaku23No1.Name = "lblFhyo2_2Kingaku23No1"
        Me.lblFhyo2_2Kingaku23No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku23No1.TabIndex = 986
        Me.lblFhyo2_2Kingaku23No1.Text = "23"
        '
        'lblFhyo2_2Kingaku24No2
        '
        Me.lblFhyo2_2Kingaku24No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku24No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku24No2.IsEllipse = True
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
    End Sub

End Class
