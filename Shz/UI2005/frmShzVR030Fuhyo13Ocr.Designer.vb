Partial Class frmShzVR030Fuhyo13
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR030Fuhyo13))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo1_3Kingaku11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo1_3Kingaku10C = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo1_3Kingaku1_2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo1_3Kingaku1_1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo1_3Kingaku1_1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo1_3Kingaku5Uchiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKojoZeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo1_3Kingaku5_2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku5B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo1_3Kingaku5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo1_3Kingaku1_2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku1_1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku1_2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku1_2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku1_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku1Uchiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo1_3Kingaku2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo1_3Kingaku2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblFhyo1_3Kingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo1_3Kingaku1_2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo1_3Kingaku5_2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku5_2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo1_3Kingaku7C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku7B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku6C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFhyo1_3Kingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFhyo1_3Kingaku1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo1_3Kingaku1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFhyo1_3Kingaku13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku9C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku8C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku5_2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku5_1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku5_1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku5_1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku5C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo1_3Kingaku4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo1_3Kingaku3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo1_3Kingaku3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtFhyo1_3Kingaku1_1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFhyo1_3Kingaku1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFhyo1_3Kingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJotoWarigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo1_3Kingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblChihoShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblChihoShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblChihoShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo1_3Kingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku5_2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku5_2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku5_1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku5_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku5_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo1_3Kingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo1_3Kingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku1_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFhyo1_3Kingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFhyo1_3Kingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblGokei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGokei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuA2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuA1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlMain.SuspendLayout
        CType(Me.txtFhyo1_3Kingaku11C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku10C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku1_2B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku1_1B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku1_1A,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku5_2B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku5B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku5A,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku2C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku2B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku2A,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku1_2C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku7C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku7B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku7A,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku6C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku6B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku6A,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku1B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku1A,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku13C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku12C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku9C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku8C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku5_2C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku5_1C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku5_1B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku5_1A,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku5C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku4C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku4B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku4A,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku3C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku3B,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku3A,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku1_1C,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtFhyo1_3Kingaku1C,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlHeader.SuspendLayout
        Me.SuspendLayout
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = false
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.MoveShiftEnter = true
        Me.btnAffirmation.TabIndex = 68
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236,Byte),Integer), CType(CType(233,Byte),Integer), CType(CType(216,Byte),Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 67
        Me.uclFixGuide.TabStop = false
        '
        'lblTitle2
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance1
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(8, 32)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(600, 16)
        Me.lblTitle2.TabIndex = 859
        Me.lblTitle2.Text = "付表１－３　税率別消費税額計算表 兼 地方消費税の課税標準となる消費税額計算表"
        '
        'lblTitle1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance4
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 858
        Me.lblTitle1.Text = "第４－(９)号様式"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = true
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.pnlMain.Controls.Add(Me.JalnorexLine51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku11C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku10C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku1_2B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku1_1B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku1_1A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5Uchiwake)
        Me.pnlMain.Controls.Add(Me.lblKojoZeigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku5_2B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku5B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku5A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine56)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku1_2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku1_1No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku1_2x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku1_2x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku1_1x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku1Uchiwake)
        Me.pnlMain.Controls.Add(Me.JalnorexLine54)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku2C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku2B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku2A)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine53)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku1_2C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine52)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5_2x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5_2x3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku7C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku7B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku7A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku6C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku6B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku6A)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku7No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku7x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku7x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku6No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku6x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku6x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku1B)
        Me.pnlMain.Controls.Add(Me.lblYen3)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku1A)
        Me.pnlMain.Controls.Add(Me.lblYen1)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku13C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku12C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku9C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku8C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku5_2C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku5_1C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku5_1B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku5_1A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku5C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku4C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku4B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku4A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku3C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku3B)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku3A)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku1_1C)
        Me.pnlMain.Controls.Add(Me.txtFhyo1_3Kingaku1C)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku13)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku12)
        Me.pnlMain.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku13No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku12No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku11)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku11No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku10x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku10x1)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei3)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei2)
        Me.pnlMain.Controls.Add(Me.lblChihoShohizei1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku10No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku9No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku9x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku9x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku8No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku8x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku8x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5_2No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5_2x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5_1No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5_1x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5_1x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku5x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku4No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku4x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku4x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku3No)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku3x2)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku3x1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku1_1x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku1)
        Me.pnlMain.Controls.Add(Me.lblFhyo1_3Kingaku1No)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.lblYen2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Location = New System.Drawing.Point(4, 100)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(843, 411)
        Me.pnlMain.TabIndex = 0
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine51.Location = New System.Drawing.Point(47, 366)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine51.TabIndex = 878
        Me.JalnorexLine51.TabStop = false
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 489)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine19.TabIndex = 92
        Me.JalnorexLine19.TabStop = false
        '
        'txtFhyo1_3Kingaku11C
        '
        Me.txtFhyo1_3Kingaku11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo1_3Kingaku11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku11C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_3Kingaku11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku11C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), false, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtFhyo1_3Kingaku11C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku11C.Location = New System.Drawing.Point(638, 580)
        Me.txtFhyo1_3Kingaku11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku11C.Name = "txtFhyo1_3Kingaku11C"
        Me.txtFhyo1_3Kingaku11C.ReadOnly = true
        Me.txtFhyo1_3Kingaku11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_3Kingaku11C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0, GrapeCity.Win.Input.ButtonPosition), false, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku11C.TabIndex = 34
        Me.txtFhyo1_3Kingaku11C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_3Kingaku11C.Value = Nothing
        '
        'txtFhyo1_3Kingaku10C
        '
        Me.txtFhyo1_3Kingaku10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo1_3Kingaku10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku10C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_3Kingaku10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku10C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), false, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtFhyo1_3Kingaku10C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku10C.Location = New System.Drawing.Point(638, 539)
        Me.txtFhyo1_3Kingaku10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku10C.Name = "txtFhyo1_3Kingaku10C"
        Me.txtFhyo1_3Kingaku10C.ReadOnly = true
        Me.txtFhyo1_3Kingaku10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_3Kingaku10C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0, GrapeCity.Win.Input.ButtonPosition), false, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku10C.TabIndex = 33
        Me.txtFhyo1_3Kingaku10C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_3Kingaku10C.Value = Nothing
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 695)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = false
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine27.Location = New System.Drawing.Point(47, 653)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine27.TabIndex = 121
        Me.JalnorexLine27.TabStop = false
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 612)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine24.TabIndex = 107
        Me.JalnorexLine24.TabStop = false
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine23.Location = New System.Drawing.Point(47, 571)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine23.TabIndex = 106
        Me.JalnorexLine23.TabStop = false
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine7.Location = New System.Drawing.Point(393, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 696)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = false
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine8.Location = New System.Drawing.Point(608, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 696)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = false
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZONTAL
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 530)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine20.TabIndex = 93
        Me.JalnorexLine20.TabStop = false
        '
        'txtFhyo1_3Kingaku1_2B
        '
        Me.txtFhyo1_3Kingaku1_2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo1_3Kingaku1_2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku1_2B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo1_3Kingaku1_2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_2B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), false, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtFhyo1_3Kingaku1_2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_3Kingaku1_2B.Location = New System.Drawing.Point(423, 90)
        Me.txtFhyo1_3Kingaku1_2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_3Kingaku1_2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_3Kingaku1_2B.Name = "txtFhyo1_3Kingaku1_2B"
        Me.txtFhyo1_3Kingaku1_2B.ReadOnly = true
        Me.txtFhyo1_3Kingaku1_2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_3Kingaku1_2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_3Kingaku1_2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0, GrapeCity.Win.Input.ButtonPosition), false, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_3Kingaku1_2B.TabIndex = 6
        Me.txtFhyo1_3Kingaku1_2B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo1_3Kingaku1_2B.Value = Nothing
        '
        'txtFhyo1_3Kingaku1_1B
        '
        Me.txtFhyo1_3Kingaku1_1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtFhyo1_3Kingaku1_1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_3Kingaku1_1B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
