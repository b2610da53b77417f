Partial Class frmShzV272Fuhyo1
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.lblTitle2 = New Framework.UI.JalnorexLabel
        Me.lblTitle1 = New Framework.UI.JalnorexLabel
        Me.pnlMain = New Framework.UI.JalnorexPanel
        Me.lblFhyo1Kingaku5Uchiwake = New Framework.UI.JalnorexTransparentLabel
        Me.lblKojoZeigaku = New Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine58 = New Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku5_2C = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5C = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku5B = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku5A = New Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine56 = New Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku1_2C = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku1_1A = New Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1Kingaku1_2No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku1_1No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku1_22 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku1_21 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku1_12 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku1Uchiwake = New Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine54 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku2D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku2C = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku2B = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku2A = New Framework.UI.JalnorexResultNumericEditor
        Me.lblFhyo1Kingaku2No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku2 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine53 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku1_2D = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine52 = New Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku5_22 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku5_23 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine49 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku7D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku7C = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku7B = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku7A = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku6D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku6C = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku6B = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku6A = New Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1Kingaku7No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku72 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku71 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku6No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku62 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku61 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku1C = New Framework.UI.JalnorexResultNumericEditor
        Me.lblZeiritsuCYen = New Framework.UI.JalnorexLabel
        Me.txtFhyo1Kingaku1B = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku1A = New Framework.UI.JalnorexResultNumericEditor
        Me.lblZeiritsuAYen = New Framework.UI.JalnorexLabel
        Me.txtFhyo1Kingaku16D = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine41 = New Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku15D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku15C = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku15B = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine38 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku14D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku14C = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku14B = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine37 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku13D = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine36 = New Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku12D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku12C = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku12B = New Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine33 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku11D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku11C = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku11B = New Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine32 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku10D = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine31 = New Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Framework.UI.JalnorexLine
        Me.txtFhyo1Kingaku9D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku9C = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku9B = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku9A = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku8D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku8C = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku8B = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku8A = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5_2D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5_1D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5_1C = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5_1B = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5_1A = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku5D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku4D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku4C = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku4B = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku4A = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku3D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku3C = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku3B = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku3A = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku1_1D = New Framework.UI.JalnorexNumericEditor
        Me.txtFhyo1Kingaku1_1C = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku1_1B = New Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo1Kingaku1D = New Framework.UI.JalnorexNumericEditor
        Me.lblFhyo1Kingaku16No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku162 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku161 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku15No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku14No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku151 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku141 = New Framework.UI.JalnorexLabel
        Me.lblJotoWarigaku = New Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine28 = New Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku13No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku133 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku132 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku131 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku12No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku121 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku11No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku112 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku111 = New Framework.UI.JalnorexLabel
        Me.lblChihoShohizei3 = New Framework.UI.JalnorexTransparentLabel
        Me.lblChihoShohizei2 = New Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine24 = New Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Framework.UI.JalnorexLine
        Me.lblChihoShohizei1 = New Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine22 = New Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku10No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku102 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku101 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku9No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku92 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku91 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku8No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku82 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku81 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine21 = New Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku5_2No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku5_21 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku5_1No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku5_12 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku5_11 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku5No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku52 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku51 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku4No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku42 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku41 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku3No = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku32 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku31 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku1_11 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Framework.UI.JalnorexLine
        Me.lblFhyo1Kingaku11 = New Framework.UI.JalnorexLabel
        Me.lblFhyo1Kingaku1No = New Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine
        Me.lblTotalDYen = New Framework.UI.JalnorexLabel
        Me.lblZeiritsuBYen = New Framework.UI.JalnorexLabel
        Me.JalnorexLine59 = New Framework.UI.JalnorexLine
        Me.lblTotalD2 = New Framework.UI.JalnorexLabel
        Me.lblTotalD1 = New Framework.UI.JalnorexLabel
        Me.lblZeiritsuC2 = New Framework.UI.JalnorexLabel
        Me.lblZeiritsuC1 = New Framework.UI.JalnorexLabel
        Me.lblZeiritsuB2 = New Framework.UI.JalnorexLabel
        Me.lblZeiritsuB1 = New Framework.UI.JalnorexLabel
        Me.lblZeiritsuA2 = New Framework.UI.JalnorexLabel
        Me.lblZeiritsuA1 = New Framework.UI.JalnorexLabel
        Me.lblKbn = New Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine
        Me.lblKeikaSochiKazeiKikan1 = New Framework.UI.JalnorexLabel
        Me.lblKeikaSochiKazeiKikan2 = New Framework.UI.JalnorexLabel
        Me.lblKeikaSochiKazeiKikan3 = New Framework.UI.JalnorexLabel
        Me.pnlHeader = New Framework.UI.JalnorexPanel
        Me.JalnorexLine44 = New Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Framework.UI.JalnorexLine
        Me.pnlMain.SuspendLayout()
        CType(Me.txtFhyo1Kingaku5_2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1_2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1_1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1_2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku7C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku7B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku6C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku6A, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtFhyo1Kingaku5_2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5_1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5_1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5_1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5_1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1_1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1_1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1_1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo1Kingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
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
        Me.uclFixGuide.TabIndex = 857
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle2
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = appearance1
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(61, 32)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(347, 16)
        Me.lblTitle2.TabIndex = 859
        Me.lblTitle2.Text = "兼地方消費税の課税標準となる消費税額計算表"
        '
        'lblTitle1
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = appearance2
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle1.Name = "lblTitle1"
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
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku5Uchiwake)
        Me.pnlMain.Controls.Add(Me.lblKojoZeigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5_2C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine56)
        Me.pnlMain.Controls.Add(Me.JalnorexLine55)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1_2C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1_1A)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku1_2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku1_1No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku1_22)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku1_21)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku1_12)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku1Uchiwake)
        Me.pnlMain.Controls.Add(Me.JalnorexLine54)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku2D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku2C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku2B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku2A)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine53)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1_2D)
        Me.pnlMain.Controls.Add(Me.JalnorexLine52)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku5_22)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku5_23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku7D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku7C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku7B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku7A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku6D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku6C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku6B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku6A)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku7No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku72)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku71)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku6No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku62)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku61)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.JalnorexLine51)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1C)
        Me.pnlMain.Controls.Add(Me.lblZeiritsuCYen)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1A)
        Me.pnlMain.Controls.Add(Me.lblZeiritsuAYen)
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
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5_2D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5_1D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5_1C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5_1B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5_1A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku5D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku4D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku4C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku4B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku4A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku3D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku3C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku3B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku3A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1_1D)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1_1C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1_1B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1Kingaku1D)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku16No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku162)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku161)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku15No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku14No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku151)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku141)
        Me.pnlMain.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku13No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku133)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku132)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku131)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku12No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku121)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku11No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku112)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku111)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei3)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku10No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku102)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku101)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku9No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku92)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku91)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku8No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku82)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku81)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku5_2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku5_21)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku5_1No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku5_12)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku5_11)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku5No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku52)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku4No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku42)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku3No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku32)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku31)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku1_11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku11)
        Me.pnlMain.Controls.Add(Me.lblFhyo1Kingaku1No)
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
        Me.pnlMain.Controls.Add(Me.lblTotalDYen)
        Me.pnlMain.Controls.Add(Me.lblZeiritsuBYen)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Location = New System.Drawing.Point(4, 100)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(843, 411)
        Me.pnlMain.TabIndex = 0
        '
        'lblFhyo1Kingaku5Uchiwake
        '
        Me.lblFhyo1Kingaku5Uchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku5Uchiwake.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo1Kingaku5Uchiwake.IsVertical = True
        Me.lblFhyo1Kingaku5Uchiwake.Location = New System.Drawing.Point(49, 288)
        Me.lblFhyo1Kingaku5Uchiwake.Name = "lblFhyo1Kingaku5Uchiwake"
        Me.lblFhyo1Kingaku5Uchiwake.Size = New System.Drawing.Size(17, 76)
        Me.lblFhyo1Kingaku5Uchiwake.TabIndex = 923
        Me.lblFhyo1Kingaku5Uchiwake.TabStop = False
        Me.lblFhyo1Kingaku5Uchiwake.Text = "⑤の内訳"
        Me.lblFhyo1Kingaku5Uchiwake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKojoZeigaku
        '
        Me.lblKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZeigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoZeigaku.IsVertical = True
        Me.lblKojoZeigaku.Location = New System.Drawing.Point(9, 204)
        Me.lblKojoZeigaku.Name = "lblKojoZeigaku"
        Me.lblKojoZeigaku.Size = New System.Drawing.Size(29, 238)
        Me.lblKojoZeigaku.TabIndex = 922
        Me.lblKojoZeigaku.TabStop = False
        Me.lblKojoZeigaku.Text = "控      除      税      額"
        Me.lblKojoZeigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.左上_右下
        Me.JalnorexLine58.Location = New System.Drawing.Point(340, 327)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(159, 39)
        Me.JalnorexLine58.TabIndex = 920
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.左上_右下
        Me.JalnorexLine57.Location = New System.Drawing.Point(180, 327)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(159, 39)
        Me.JalnorexLine57.TabIndex = 919
        Me.JalnorexLine57.TabStop = False
        '
        'txtFhyo1Kingaku5_2C
        '
        Me.txtFhyo1Kingaku5_2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5_2C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1Kingaku5_2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku5_2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku5_2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo1Kingaku5_2C.Location = New System.Drawing.Point(503, 334)
        Me.txtFhyo1Kingaku5_2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku5_2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku5_2C.Name = "txtFhyo1Kingaku5_2C"
        Me.txtFhyo1Kingaku5_2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1Kingaku5_2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku5_2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku5_2C.TabIndex = 30
        Me.txtFhyo1Kingaku5_2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku5_2C.Value = Nothing
        '
        'txtFhyo1Kingaku5C
        '
        Me.txtFhyo1Kingaku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku5C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo1Kingaku5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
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
