Partial Public Class frmShz10PerFuhyo41
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlTableBody = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo4_1Kingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo4_1Kingaku6X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku5X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku4X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku1_1E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku1_1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku13E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku15X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku14X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku13X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku12X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku11X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo4_1Kingaku13x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo4_1Kingaku1_1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku1_1X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo4_1Kingaku1_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku1_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku1_1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo4_1Kingaku2E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku2D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku2X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku1E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku1X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblDescription = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo4_1Kingaku3E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku3X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo4_1Kingaku13x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku13x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo4_1Kingaku5E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.YenLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo4_1Kingaku5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.YenLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo4_1Kingaku16F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo4_1Kingaku15F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku15E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo4_1Kingaku14F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku14E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo4_1Kingaku13F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo4_1Kingaku12F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku12E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo4_1Kingaku11F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku11E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo4_1Kingaku10F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo4_1Kingaku9F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku9E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku9D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku9X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku8F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku8E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku8D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku8X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku7F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku7E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku7D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku7X = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku6F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku6E = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku6D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku5F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku4F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku4E = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo4_1Kingaku4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo4_1Kingaku3F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku2F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo4_1Kingaku1F = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo4_1Kingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku16x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo4_1Kingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo4_1Kingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojoZeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo4_1Kingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo4_1Kingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo4_1Kingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo4_1Kingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo4_1Kingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlTableHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTotalF2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTotalF1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuE2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuE1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuD2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuD1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuX2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuX1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlTableBody.SuspendLayout()
        CType(Me.txtFhyo4_1Kingaku6X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku5X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku4X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1_1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1_1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku13E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku15X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku14X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku13X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku12X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku11X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1_1F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1_1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku3X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku16F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku15F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku15E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku14F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku14E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku13F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku12F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku12E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku11F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku11E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku10F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku9F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku9E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku9X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku8F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku8E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku8X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku7F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku7X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku6F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku5F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku4F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku3F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku2F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTableHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 2
        '
        'pnlTableBody
        '
        Me.pnlTableBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlTableBody.AutoScroll = True
        Me.pnlTableBody.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine3)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine28)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine25)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine9)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine8)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine21)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine7)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine20)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku11x2)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku6X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku5X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku4X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku1_1E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku1_1D)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku13E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku15X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku14X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku13X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku12X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku11X)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku13x2)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku1_1F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku1_1X)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine54)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine10)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku1_1x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku1_1x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku1_1No)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku2E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku2D)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku2X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku1E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku1D)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku1X)
        Me.pnlTableBody.Controls.Add(Me.lblDescription)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine53)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine27)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine24)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine23)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine19)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine17)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine14)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine12)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku3E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku3D)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku3X)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku13x3)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku13x1)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku5E)
        Me.pnlTableBody.Controls.Add(Me.YenLabel3)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku5D)
        Me.pnlTableBody.Controls.Add(Me.YenLabel1)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku16F)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine41)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine40)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine39)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku15F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku15E)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine38)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku14F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku14E)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine37)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku13F)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine35)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku12F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku12E)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine33)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku11F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku11E)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine32)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku10F)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine31)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine30)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine29)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku9F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku9E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku9D)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku9X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku8F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku8E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku8D)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku8X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku7F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku7E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku7D)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku7X)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku6F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku6E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku6D)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku5F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku4F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku4E)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku4D)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku3F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku2F)
        Me.pnlTableBody.Controls.Add(Me.txtFhyo4_1Kingaku1F)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku16No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku16x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku16x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku15No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku14No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku15)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku14)
        Me.pnlTableBody.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine26)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku13No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku12No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku12)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku11No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku11x1)
        Me.pnlTableBody.Controls.Add(Me.lblChihoShohizei3)
        Me.pnlTableBody.Controls.Add(Me.lblChihoShohizei2)
        Me.pnlTableBody.Controls.Add(Me.lblChihoShohizei1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine22)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku10No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku10x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku10x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku9No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku9x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku9x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku8No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku8x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku8x1)
        Me.pnlTableBody.Controls.Add(Me.lblKojoZeigaku)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku7No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku7x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku7x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku6No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku6x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku6x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku5No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku5x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku5x1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine18)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine16)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku4No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku4x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku4x1)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine15)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku3No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku3x2)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku3x1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku2No)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku2)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine13)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku1)
        Me.pnlTableBody.Controls.Add(Me.lblFhyo4_1Kingaku1No)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine11)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine5)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine6)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine4)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine2)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine1)
        Me.pnlTableBody.Controls.Add(Me.lblYen4)
        Me.pnlTableBody.Controls.Add(Me.lblYen2)
        Me.pnlTableBody.Controls.Add(Me.JalnorexLine52)
        Me.pnlTableBody.Location = New System.Drawing.Point(4, 98)
        Me.pnlTableBody.Name = "pnlTableBody"
        Me.pnlTableBody.Size = New System.Drawing.Size(841, 407)
        Me.pnlTableBody.TabIndex = 1
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 728)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(822, 2)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 686)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine28.TabIndex = 122
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 604)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine25.TabIndex = 115
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(661, 22)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 706)
        Me.JalnorexLine9.TabIndex = 55
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(499, 22)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 706)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 472)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine21.TabIndex = 94
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(339, 22)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 706)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 430)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine20.TabIndex = 93
        Me.JalnorexLine20.TabStop = False
        '
        'lblFhyo4_1Kingaku11x2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku11x2.Appearance = Appearance7
        Me.lblFhyo4_1Kingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku11x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku11x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku11x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku11x2.Location = New System.Drawing.Point(48, 492)
        Me.lblFhyo4_1Kingaku11x2.Name = "lblFhyo4_1Kingaku11x2"
        Me.lblFhyo4_1Kingaku11x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku11x2.TabIndex = 928
        Me.lblFhyo4_1Kingaku11x2.Text = "還付税額"
        '
        'txtFhyo4_1Kingaku6X
        '
        Me.txtFhyo4_1Kingaku6X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku6X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku6X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_1Kingaku6X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku6X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku6X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku6X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku6X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku6X.Location = New System.Drawing.Point(181, 274)
        Me.txtFhyo4_1Kingaku6X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku6X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku6X.Name = "txtFhyo4_1Kingaku6X"
        Me.txtFhyo4_1Kingaku6X.ReadOnly = True
        Me.txtFhyo4_1Kingaku6X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Addition, GrapeCity.Win.Input.KeyActions.Subtraction, GrapeCity.Win.Input.KeyActions.Multiplication, GrapeCity.Win.Input.KeyActions.Division, GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo4_1Kingaku6X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku6X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku6X.TabIndex = 24
        Me.txtFhyo4_1Kingaku6X.TabStop = False
        Me.txtFhyo4_1Kingaku6X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_1Kingaku6X.Value = Nothing
        '
        'txtFhyo4_1Kingaku5X
        '
        Me.txtFhyo4_1Kingaku5X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku5X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku5X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo4_1Kingaku5X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku5X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku5X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku5X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku5X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku5X.Location = New System.Drawing.Point(181, 234)
        Me.txtFhyo4_1Kingaku5X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku5X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku5X.Name = "txtFhyo4_1Kingaku5X"
        Me.txtFhyo4_1Kingaku5X.ReadOnly = True
        Me.txtFhyo4_1Kingaku5X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Addition, GrapeCity.Win.Input.KeyActions.Subtraction, GrapeCity.Win.Input.KeyActions.Multiplication, GrapeCity.Win.Input.KeyActions.Division, GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo4_1Kingaku5X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku5X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku5X.TabIndex = 20
        Me.txtFhyo4_1Kingaku5X.TabStop = False
        Me.txtFhyo4_1Kingaku5X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo4_1Kingaku5X.Value = Nothing
        '
        'txtFhyo4_1Kingaku4X
        '
        Me.txtFhyo4_1Kingaku4X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

End Class
