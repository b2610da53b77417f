Partial Class frmShz8PerFuhyo1
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtFhyo1Kingaku1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo1Kingaku1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo1Kingaku16D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku15D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku15C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku15B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku14D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku14C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku14B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku13D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku12D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku11D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku11B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku10D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku9D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku9C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku9A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku8D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku8C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku8B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku8A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku7D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku7C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku7B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku6D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku6C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku4D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku3D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku2D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku1D = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1Kingaku163 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku162 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku161 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku152 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku142 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku151 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku141 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku134 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku133 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku132 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku131 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku122 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku121 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku113 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku112 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku111 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblChihoShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblChihoShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku103 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku102 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku93 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku92 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku91 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKojoZeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo1Kingaku73 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblYen4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTotalD2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTotalD1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuA2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZeiritsuA1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKeikaSochiKazeiKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeikaSochiKazeiKikan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeikaSochiKazeiKikan3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlMain.SuspendLayout()
        CType(Me.txtFhyo1Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku16D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku15D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku15C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku15B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku14D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku14C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku14B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku13D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku12D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku11D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku11B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku10D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku9C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku9A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku8C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku8B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku8A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku7C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku7B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku6C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        '
        'btnAffirmation.JalnorexImeMode
        '
        Me.btnAffirmation.TabIndex = 1
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        '
        'uclFixGuide.JalnorexImeMode
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 857
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle2
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance31
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(61, 32)
        Me.lblTitle2.Name = "lblTitle2"
        '
        'lblTitle2.JalnorexImeMode
        '
        Me.lblTitle2.Size = New System.Drawing.Size(347, 16)
        Me.lblTitle2.TabIndex = 859
        Me.lblTitle2.Text = "兼地方消費税の課税標準となる消費税額計算表"
        '
        'lblTitle1
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance32
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle1.Name = "lblTitle1"
        '
        'lblTitle1.JalnorexImeMode
        '
        Me.lblTitle1.Size = New System.Drawing.Size(288, 16)
        Me.lblTitle1.TabIndex = 858
        Me.lblTitle1.Text = "付表１ 旧・新税率別、消費税額計算表"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1C)
        Me.pnlMain.Controls.Add(Me.lblYen3)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1A)
        Me.pnlMain.Controls.Add(Me.lblYen1)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku16D)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku15D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku15C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku15B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku14D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku14C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku14B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku13D)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku12D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku12C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku12B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku11D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku11C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku11B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku10D)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku9D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku9C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku9B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku9A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku8D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku8C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku8B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku8A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku7D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku7C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku7B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku7A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku6D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku6C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku6B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku6A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku4D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku4C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku4B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku4A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku3D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku3C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku3B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku3A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku2D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku2C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku2B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku2A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1D)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku163)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku162)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku161)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku152)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku142)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku151)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku141)
        Me.pnlMain.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku134)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku133)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku132)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku131)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku122)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku121)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku113)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku112)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku111)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei3)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku103)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku102)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku101)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku93)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku92)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku91)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku83)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku82)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku81)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.lblKojoZeigaku)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku73)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku72)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku71)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku63)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku62)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku61)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku53)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku52)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku43)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku42)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku33)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku32)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku31)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku22)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku11)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.lblYen4)
        Me.pnlMain.Controls.Add(Me.lblYen2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Location = New System.Drawing.Point(4, 100)
        Me.pnlMain.Name = "pnlMain"
        '
        'pnlMain.JalnorexImeMode
        '
        Me.pnlMain.Size = New System.Drawing.Size(841, 411)
        Me.pnlMain.TabIndex = 0
        '
        'txtFhyo1Kingaku1C
        '
        Me.txtFhyo1Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'txtFhyo1Kingaku1C.JalnorexImeMode
        '
        Me.txtFhyo1Kingaku1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1C.Location = New System.Drawing.Point(503, 16)
        Me.txtFhyo1Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1C.Name = "txtFhyo1Kingaku1C"
        Me.txtFhyo1Kingaku1C.ReadOnly = True
        Me.txtFhyo1Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1Kingaku1C.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1C.TabIndex = 3
        Me.txtFhyo1Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1C.Value = Nothing
        '
        'lblYen3
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance33
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(641, 2)
        Me.lblYen3.Name = "lblYen3"
        '
        'lblYen3.JalnorexImeMode
        '
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 868
        Me.lblYen3.Text = "円"
        '
        'txtFhyo1Kingaku1B
        '
        Me.txtFhyo1Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'txtFhyo1Kingaku1B.JalnorexImeMode
        '
        Me.txtFhyo1Kingaku1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1B.Location = New System.Drawing.Point(342, 16)
        Me.txtFhyo1Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1B.Name = "txtFhyo1Kingaku1B"
        Me.txtFhyo1Kingaku1B.ReadOnly = True
        Me.txtFhyo1Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1Kingaku1B.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1B.TabIndex = 2
        Me.txtFhyo1Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1B.Value = Nothing
        '
        'txtFhyo1Kingaku1A
        '
        Me.txtFhyo1Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'txtFhyo1Kingaku1A.JalnorexImeMode
        '
        Me.txtFhyo1Kingaku1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1A.Location = New System.Drawing.Point(181, 16)
        Me.txtFhyo1Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1A.Name = "txtFhyo1Kingaku1A"
        Me.txtFhyo1Kingaku1A.ReadOnly = True
        Me.txtFhyo1Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1Kingaku1A.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1A.TabIndex = 1
        Me.txtFhyo1Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1A.Value = Nothing
        '
        'lblYen1
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance34
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(319, 2)
        Me.lblYen1.Name = "lblYen1"
        '
        'lblYen1.JalnorexImeMode
        '
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
        Me.lblYen1.TabIndex = 866
        Me.lblYen1.Text = "円"
        '
        'txtFhyo1Kingaku16D
        '
        Me.txtFhyo1Kingaku16D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku16D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1Kingaku16D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku16D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku16D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku16D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku16D.Location = New System.Drawing.Point(664, 623)
        Me.txtFhyo1Kingaku16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku16D.Name = "txtFhyo1Kingaku16D"
        Me.txtFhyo1Kingaku16D.ReadOnly = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
