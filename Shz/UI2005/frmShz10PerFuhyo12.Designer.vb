Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmShz10PerFuhyo12
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerFuhyo12))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku1_2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku1_1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku13B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_2Kingaku5Uchiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKojoZeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku5_2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku5C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku5B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku1_1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1_2Kingaku1_2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku1_1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku1_2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku1_2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku1_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku1Uchiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku2X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblFhyo1_2Kingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku1_2X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_2Kingaku5_2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku5_2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku7X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku7C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku7B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku6X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku6C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1_2Kingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblZeiritsuCYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo1_2Kingaku1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblZeiritsuAYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku15X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku15C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku15B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku14X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku14C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku14B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku13X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku12X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku11X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku11B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_2Kingaku9X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku9C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku9A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku8X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku8C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku8B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku8A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku5_2X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku5_1X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku5_1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku5_1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku5_1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku5X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku4X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku3X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_2Kingaku1_1X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_2Kingaku1X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1_2Kingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku16x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_2Kingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku13x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku13x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_2Kingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_2Kingaku5_2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku5_2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku5_1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku5_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku5_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_2Kingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_2Kingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku1_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_2Kingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_2Kingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTotalXYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuBYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTotalX2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTotalX1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuA2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuA1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTitle3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo1_2Kingaku1_1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.pnlMain.SuspendLayout()
        CType(Me.txtFhyo1_2Kingaku1_2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku1_1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku13B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5_2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku1_1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku1_2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku7X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku7C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku7B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku6X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku6C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku15X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku15C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku15B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku14X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku14C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku14B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku13X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku12X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku11X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku11B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku9X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku9A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku8X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku8C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku8B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku8A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5_2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5_1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5_1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5_1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5_1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku5X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku4X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku3X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku1_1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_2Kingaku1X, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        CType(Me.txtFhyo1_2Kingaku1_1C, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uclFixGuide.TabIndex = 857
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle2
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance3
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(8, 32)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(600, 16)
        Me.lblTitle2.TabIndex = 859
        Me.lblTitle2.Text = "付表１－２　税率別消費税額計算表 兼 地方消費税の課税標準となる消費税額計算表"
        '
        'lblTitle1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance6
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 858
        Me.lblTitle1.Text = "第４－(５)号様式"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1_1C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1_2C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1_1B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku13C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku13B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine60)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5Uchiwake)
        Me.pnlMain.Controls.Add(Me.lblKojoZeigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5_2C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine56)
        Me.pnlMain.Controls.Add(Me.JalnorexLine55)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1_1A)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku1_2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku1_1No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku1_2x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku1_2x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku1_1x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku1Uchiwake)
        Me.pnlMain.Controls.Add(Me.JalnorexLine54)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku2X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku2C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku2B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku2A)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine53)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1_2X)
        Me.pnlMain.Controls.Add(Me.JalnorexLine52)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5_2x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5_2x3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku7X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku7C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku7B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku7A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku6X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku6C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku6B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku6A)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku7No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku7x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku7x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku6No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku6x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku6x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.JalnorexLine51)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1C)
        Me.pnlMain.Controls.Add(Me.lblZeiritsuCYen)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1A)
        Me.pnlMain.Controls.Add(Me.lblZeiritsuAYen)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku15X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku15C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku15B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku14X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku14C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku14B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku13X)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku12X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku12C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku12B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku11X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku11C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku11B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku9X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku9C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku9B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku9A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku8X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku8C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku8B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku8A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5_2X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5_1X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5_1C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5_1B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5_1A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku5X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku4X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku4C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku4B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku4A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku3X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku3C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku3B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku3A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1_1X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_2Kingaku1X)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku16No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku16x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku16x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku15No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku14No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku15)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku14)
        Me.pnlMain.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku13No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku13x3)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku13x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku13x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku12No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku12)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku11No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku11x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku11x1)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei3)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei2)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku10No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku10x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku10x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku9No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku9x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku9x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku8No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku8x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku8x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5_2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5_2x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5_1No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5_1x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5_1x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku5x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku4No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku4x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku4x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku3No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku3x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku3x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku1_1x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_2Kingaku1No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.lblTotalXYen)
        Me.pnlMain.Controls.Add(Me.lblZeiritsuBYen)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Location = New System.Drawing.Point(4, 120)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(843, 391)
        Me.pnlMain.TabIndex = 0
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V単線
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(823, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 818)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H単線
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 818)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H単線
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 778)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine28.TabIndex = 122
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H単線
        Me.JalnorexLine27.Location = New System.Drawing.Point(47, 737)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine27.TabIndex = 121
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H単線
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 696)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine25.TabIndex = 115
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H単線
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 654)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine24.TabIndex = 107
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H単線
        Me.JalnorexLine23.Location = New System.Drawing.Point(47, 613)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine23.TabIndex = 106
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H単線
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 572)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine21.TabIndex = 94
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V単線
        Me.JalnorexLine7.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V単線
        Me.JalnorexLine8.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.V単線
        Me.JalnorexLine9.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
