Partial Class frmShz10PerFuhyo11
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerFuhyo11))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku1_2E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku1_1E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku1_1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku13E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku15X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku14X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku13X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku12X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku11X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku6X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku5_1X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku5X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku4X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku3X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku2X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku1_1X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku1X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku5_2X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku1_2X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1_1Kingaku5Uchiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKojoZeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku5_2E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku5E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_1Kingaku1_2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku1_1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku1_2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku1_2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku1_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku1Uchiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku2E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku2D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblFhyo1_1Kingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku1_2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_1Kingaku5_2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku5_2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku7F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku7E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku7D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku7X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku6F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku6E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku6D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1_1Kingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku1E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblZeiritsuEYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo1_1Kingaku1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblZeiritsuXYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo1_1Kingaku16F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku15F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku15E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku14F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku14E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku13F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku12F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku12E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku11F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku11E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku10F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1_1Kingaku9F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku9E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku9D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku9X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku8F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku8E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku8D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku8X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku5_2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku5_1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku5_1E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku5_1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku5F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku4F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku4E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku3F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku3E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1_1Kingaku1_1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1_1Kingaku1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1_1Kingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku16x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_1Kingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku13x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku13x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_1Kingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_1Kingaku5_2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku5_2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku5_1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku5_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku5_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_1Kingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_1Kingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku1_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1_1Kingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1_1Kingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTotalFYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuDYen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTotalF2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTotalF1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuE2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuE1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuD2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuD1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuX2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuX1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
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
        Me.pnlMain.SuspendLayout()
        CType(Me.txtFhyo1_1Kingaku1_2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1_1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1_1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku13E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku15X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku14X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku13X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku12X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku11X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku6X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5_1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku4X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku3X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1_1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5_2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1_2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5_2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku2F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1_2F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku7F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku7X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku6F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku16F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku15F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku15E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku14F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku14E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku13F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku12F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku12E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku11F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku11E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku10F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku9F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku9E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku9X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku8F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku8E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku8X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5_2F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5_1F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5_1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5_1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku5F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku4F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku3F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1_1F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1_1Kingaku1F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 68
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
        Me.uclFixGuide.TabIndex = 67
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle2
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance1
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(8, 32)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(600, 16)
        Me.lblTitle2.TabIndex = 859
        Me.lblTitle2.Text = "付表１－１　税率別消費税額計算表 兼 地方消費税の課税標準となる消費税額計算表"
        '
        'lblTitle1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance2
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 858
        Me.lblTitle1.Text = "第４－(１)号様式"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1_2E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1_1E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1_1D)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku13E)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku15X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku14X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku13X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku12X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku11X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku6X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5_1X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku4X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku3X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku2X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1_1X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5_2X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1_2X)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5Uchiwake)
        Me.pnlMain.Controls.Add(Me.lblKojoZeigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5_2E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5D)
        Me.pnlMain.Controls.Add(Me.JalnorexLine56)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku1_2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku1_1No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku1_2x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku1_2x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku1_1x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku1Uchiwake)
        Me.pnlMain.Controls.Add(Me.JalnorexLine54)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku2F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku2E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku2D)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine53)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1_2F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine52)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5_2x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5_2x3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku7F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku7E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku7D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku7X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku6F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku6E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku6D)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku7No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku7x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku7x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku6No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku6x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku6x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.JalnorexLine51)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1E)
        Me.pnlMain.Controls.Add(Me.lblZeiritsuEYen)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1D)
        Me.pnlMain.Controls.Add(Me.lblZeiritsuXYen)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku16F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku15F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku15E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku14F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku14E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku13F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku12F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku12E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku11F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku11E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku10F)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku9F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku9E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku9D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku9X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku8F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku8E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku8D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku8X)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5_2F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5_1F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5_1E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5_1D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku5F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku4F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku4E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku4D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku3F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku3E)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku3D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1_1F)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_1Kingaku1F)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku16No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku16x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku16x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku15No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku14No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku15)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku14)
        Me.pnlMain.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku13No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku13x3)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku13x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku13x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku12No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku12)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku11No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku11x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku11x1)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei3)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei2)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku10No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku10x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku10x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku9No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku9x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku9x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku8No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku8x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku8x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5_2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5_2x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5_1No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5_1x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5_1x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku5x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku4No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku4x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku4x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku3No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku3x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku3x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku1_1x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_1Kingaku1No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.lblTotalFYen)
        Me.pnlMain.Controls.Add(Me.lblZeiritsuDYen)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Location = New System.Drawing.Point(4, 100)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(843, 411)
        Me.pnlMain.TabIndex = 0
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 778)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine28.TabIndex = 122
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine27.Location = New System.Drawing.Point(47, 737)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine27.TabIndex = 121
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 696)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine25.TabIndex = 115
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 572)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine21.TabIndex = 94
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 654)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine24.TabIndex = 107
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine23.Location = New System.Drawing.Point(47, 613)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine23.TabIndex = 106
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine7.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine8.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine9.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 818)
        Me.JalnorexLine9.TabIndex = 55
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 530)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine20.TabIndex = 93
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
