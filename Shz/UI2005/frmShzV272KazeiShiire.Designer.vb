Partial Class frmShzV272KazeiShiire
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlBody = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.AgricultureLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku6_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKazeiShiireKingaku5_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKazeiShiireKingaku4_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKazeiShiireKingaku3_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKazeiShiireKingaku2_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKazeiShiireKingaku1_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireShotokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlKaribarai = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKazeiShiireKaribarai = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKaribarai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeiShiireKingaku3_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku2_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKazeiShiireKingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku17_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.linWaru = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiire16Zeikomi_4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiire16Zeikomi_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiire16Zeikomi_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiire16Zeikomi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiire16Zeikomi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiShiireKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKazeiShiireKingaku9_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku9_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku8_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku8_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku7_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku7_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku6_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku6_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku5_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku5_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku4_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku4_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku3_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku1_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku1_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyoumu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGyoumu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShotoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudousan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudousan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKirisute = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku17_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku15_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku16_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku9_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku10_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku11_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku12_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku13_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku14_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku4_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku5_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku6_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku7_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku8_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku2_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku3_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku1_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShouhizeigaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShouhizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiShiireKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.AgricultureLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.SalesLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShiiredaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireKingaku2_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.pnlHeader.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        CType(Me.txtKazeiShiireShotokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKaribarai.SuspendLayout()
        CType(Me.txtKazeiShiireKaribarai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiire16Zeikomi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 20
        '
        'lblTitle
        '
        Appearance19.TextHAlignAsString = "Center"
        Me.lblTitle.Appearance = Appearance19
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(850, 15)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "課 税 仕 入 高 計 算 表"
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine31)
        Me.pnlHeader.Controls.Add(Me.lblKingaku)
        Me.pnlHeader.Controls.Add(Me.ItemLabel)
        Me.pnlHeader.Location = New System.Drawing.Point(24, 40)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(776, 31)
        Me.pnlHeader.TabIndex = 65
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ver
        Me.JalnorexLine44.Location = New System.Drawing.Point(568, 0)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine44.TabIndex = 531
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 29)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(776, 2)
        Me.JalnorexLine42.TabIndex = 558
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ver
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(2, 31)
        Me.JalnorexLine31.TabIndex = 556
        Me.JalnorexLine31.TabStop = False
        '
        'lblKingaku
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance20
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 50
        Me.lblKingaku.JustifyPaddingRight = 50
        Me.lblKingaku.Location = New System.Drawing.Point(568, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(208, 30)
        Me.lblKingaku.TabIndex = 43
        Me.lblKingaku.Text = "金額"
        '
        'ItemLabel
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.ItemLabel.Appearance = Appearance29
        Me.ItemLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel.JustifyPaddingLeft = 50
        Me.ItemLabel.JustifyPaddingRight = 50
        Me.ItemLabel.Location = New System.Drawing.Point(0, 0)
        Me.ItemLabel.Name = "ItemLabel"
        Me.ItemLabel.Size = New System.Drawing.Size(569, 30)
        Me.ItemLabel.TabIndex = 0
        Me.ItemLabel.Text = "項                              目"
        '
        'pnlBody
        '
        Me.pnlBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBody.AutoScroll = True
        Me.pnlBody.Controls.Add(Me.AgricultureLabel1)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku6_3)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku5_3)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku4_3)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku3_3)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku2_3)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku1_3)
        Me.pnlBody.Controls.Add(Me.JalnorexLine58)
        Me.pnlBody.Controls.Add(Me.JalnorexLine57)
        Me.pnlBody.Controls.Add(Me.JalnorexLine43)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireShotokuName)
        Me.pnlBody.Controls.Add(Me.JalnorexLine41)
        Me.pnlBody.Controls.Add(Me.JalnorexLine40)
        Me.pnlBody.Controls.Add(Me.pnlKaribarai)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku8)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku7)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku5)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku4)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku2)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku1)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku3_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku2_2)
        Me.pnlBody.Controls.Add(Me.JalnorexLine39)
        Me.pnlBody.Controls.Add(Me.JalnorexLine38)
        Me.pnlBody.Controls.Add(Me.JalnorexLine45)
        Me.pnlBody.Controls.Add(Me.JalnorexLine47)
        Me.pnlBody.Controls.Add(Me.JalnorexLine56)
        Me.pnlBody.Controls.Add(Me.JalnorexLine55)
        Me.pnlBody.Controls.Add(Me.JalnorexLine54)
        Me.pnlBody.Controls.Add(Me.JalnorexLine53)
        Me.pnlBody.Controls.Add(Me.JalnorexLine52)
        Me.pnlBody.Controls.Add(Me.JalnorexLine51)
        Me.pnlBody.Controls.Add(Me.JalnorexLine50)
        Me.pnlBody.Controls.Add(Me.JalnorexLine49)
        Me.pnlBody.Controls.Add(Me.JalnorexLine48)
        Me.pnlBody.Controls.Add(Me.JalnorexLine46)
        Me.pnlBody.Controls.Add(Me.JalnorexLine36)
        Me.pnlBody.Controls.Add(Me.JalnorexLine35)
        Me.pnlBody.Controls.Add(Me.JalnorexLine34)
        Me.pnlBody.Controls.Add(Me.JalnorexLine33)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku17)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku17_1)
        Me.pnlBody.Controls.Add(Me.linWaru)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiire16Zeikomi_4)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiire16Zeikomi_3)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiire16Zeikomi_2)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiire16Zeikomi)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiire16Zeikomi)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku16)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku15)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku14)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku13)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku12)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku11)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku10)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku9)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku6)
        Me.pnlBody.Controls.Add(Me.txtKazeiShiireKingaku3)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku9_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku9_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku8_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku8_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku7_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku7_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku6_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku6_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku5_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku5_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku4_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku4_1)
        Me.pnlBody.Controls.Add(Me.JalnorexLine30)
        Me.pnlBody.Controls.Add(Me.JalnorexLine29)
        Me.pnlBody.Controls.Add(Me.JalnorexLine28)
        Me.pnlBody.Controls.Add(Me.JalnorexLine27)
        Me.pnlBody.Controls.Add(Me.JalnorexLine26)
        Me.pnlBody.Controls.Add(Me.JalnorexLine25)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku3_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku1_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku1_1)
        Me.pnlBody.Controls.Add(Me.lblGyoumu2)
        Me.pnlBody.Controls.Add(Me.lblGyoumu1)
        Me.pnlBody.Controls.Add(Me.lblShotoku2)
        Me.pnlBody.Controls.Add(Me.lblShotoku1)
        Me.pnlBody.Controls.Add(Me.lblFudousan2)
        Me.pnlBody.Controls.Add(Me.lblFudousan1)
        Me.pnlBody.Controls.Add(Me.lblKirisute)
        Me.pnlBody.Controls.Add(Me.JalnorexLine21)
        Me.pnlBody.Controls.Add(Me.JalnorexLine20)
        Me.pnlBody.Controls.Add(Me.JalnorexLine19)
        Me.pnlBody.Controls.Add(Me.JalnorexLine18)
        Me.pnlBody.Controls.Add(Me.JalnorexLine17)
        Me.pnlBody.Controls.Add(Me.JalnorexLine16)
        Me.pnlBody.Controls.Add(Me.JalnorexLine15)
        Me.pnlBody.Controls.Add(Me.JalnorexLine14)
        Me.pnlBody.Controls.Add(Me.JalnorexLine13)
        Me.pnlBody.Controls.Add(Me.JalnorexLine12)
        Me.pnlBody.Controls.Add(Me.JalnorexLine11)
        Me.pnlBody.Controls.Add(Me.JalnorexLine10)
        Me.pnlBody.Controls.Add(Me.JalnorexLine9)
        Me.pnlBody.Controls.Add(Me.JalnorexLine8)
        Me.pnlBody.Controls.Add(Me.JalnorexLine7)
        Me.pnlBody.Controls.Add(Me.JalnorexLine6)
        Me.pnlBody.Controls.Add(Me.JalnorexLine5)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku17_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku15_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku16_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku9_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku10_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku11_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku12_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku13_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku14_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku4_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku5_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku6_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku7_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku8_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku2_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku3_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku1_No)
        Me.pnlBody.Controls.Add(Me.JalnorexLine4)
        Me.pnlBody.Controls.Add(Me.lblShouhizeigaku1)
        Me.pnlBody.Controls.Add(Me.lblShouhizeigaku)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku16)
        Me.pnlBody.Controls.Add(Me.JalnorexLine3)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku15)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku14)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku13)
        Me.pnlBody.Controls.Add(Me.JalnorexLine2)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku12)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku11)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku10)
        Me.pnlBody.Controls.Add(Me.JalnorexLine1)
        Me.pnlBody.Controls.Add(Me.AgricultureLabel)
        Me.pnlBody.Controls.Add(Me.SalesLabel)
        Me.pnlBody.Controls.Add(Me.lblShiiredaka)
        Me.pnlBody.Controls.Add(Me.JalnorexLine24)
        Me.pnlBody.Controls.Add(Me.lblKazeiShiireKingaku2_1)
        Me.pnlBody.Controls.Add(Me.JalnorexLine23)
        Me.pnlBody.Controls.Add(Me.JalnorexLine22)
        Me.pnlBody.Location = New System.Drawing.Point(24, 70)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(800, 442)
        Me.pnlBody.TabIndex = 0
        '
        'AgricultureLabel1
        '
        Appearance30.TextHAlignAsString = "Center"
        Me.AgricultureLabel1.Appearance = Appearance30
        Me.AgricultureLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.AgricultureLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AgricultureLabel1.Location = New System.Drawing.Point(34, 200)
        Me.AgricultureLabel1.Name = "AgricultureLabel1"
        Me.AgricultureLabel1.Size = New System.Drawing.Size(19, 80)
        Me.AgricultureLabel1.TabIndex = 1815
        Me.AgricultureLabel1.Text = "農　　業"
        '
        'lblKazeiShiireKingaku6_3
        '
        Me.lblKazeiShiireKingaku6_3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku6_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!)
        Me.lblKazeiShiireKingaku6_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku6_3.Location = New System.Drawing.Point(427, 276)
        Me.lblKazeiShiireKingaku6_3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku6_3.Name = "lblKazeiShiireKingaku6_3"
        Me.lblKazeiShiireKingaku6_3.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiShiireKingaku6_3.TabIndex = 1814
        Me.lblKazeiShiireKingaku6_3.TabStop = False
        Me.lblKazeiShiireKingaku6_3.Text = "31"
        Me.lblKazeiShiireKingaku6_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiShiireKingaku5_3
        '
        Me.lblKazeiShiireKingaku5_3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku5_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!)
        Me.lblKazeiShiireKingaku5_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku5_3.Location = New System.Drawing.Point(427, 226)
        Me.lblKazeiShiireKingaku5_3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku5_3.Name = "lblKazeiShiireKingaku5_3"
        Me.lblKazeiShiireKingaku5_3.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiShiireKingaku5_3.TabIndex = 1814
        Me.lblKazeiShiireKingaku5_3.TabStop = False
        Me.lblKazeiShiireKingaku5_3.Text = "31"
        Me.lblKazeiShiireKingaku5_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiShiireKingaku4_3
        '
        Me.lblKazeiShiireKingaku4_3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku4_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!)
        Me.lblKazeiShiireKingaku4_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku4_3.Location = New System.Drawing.Point(433, 178)
        Me.lblKazeiShiireKingaku4_3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku4_3.Name = "lblKazeiShiireKingaku4_3"
        Me.lblKazeiShiireKingaku4_3.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiShiireKingaku4_3.TabIndex = 1814
        Me.lblKazeiShiireKingaku4_3.TabStop = False
        Me.lblKazeiShiireKingaku4_3.Text = "31"
        Me.lblKazeiShiireKingaku4_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiShiireKingaku3_3
        '
        Me.lblKazeiShiireKingaku3_3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku3_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!)
        Me.lblKazeiShiireKingaku3_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku3_3.Location = New System.Drawing.Point(411, 130)
        Me.lblKazeiShiireKingaku3_3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku3_3.Name = "lblKazeiShiireKingaku3_3"
        Me.lblKazeiShiireKingaku3_3.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiShiireKingaku3_3.TabIndex = 1814
        Me.lblKazeiShiireKingaku3_3.TabStop = False
        Me.lblKazeiShiireKingaku3_3.Text = "32"
        Me.lblKazeiShiireKingaku3_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiShiireKingaku2_3
        '
        Me.lblKazeiShiireKingaku2_3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku2_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!)
        Me.lblKazeiShiireKingaku2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku2_3.Location = New System.Drawing.Point(411, 80)
        Me.lblKazeiShiireKingaku2_3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku2_3.Name = "lblKazeiShiireKingaku2_3"
        Me.lblKazeiShiireKingaku2_3.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiShiireKingaku2_3.TabIndex = 1814
        Me.lblKazeiShiireKingaku2_3.TabStop = False
        Me.lblKazeiShiireKingaku2_3.Text = "32"
        Me.lblKazeiShiireKingaku2_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiShiireKingaku1_3
        '
        Me.lblKazeiShiireKingaku1_3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku1_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.0!)
        Me.lblKazeiShiireKingaku1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku1_3.Location = New System.Drawing.Point(411, 31)
        Me.lblKazeiShiireKingaku1_3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku1_3.Name = "lblKazeiShiireKingaku1_3"
        Me.lblKazeiShiireKingaku1_3.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiShiireKingaku1_3.TabIndex = 1814
        Me.lblKazeiShiireKingaku1_3.TabStop = False
        Me.lblKazeiShiireKingaku1_3.Text = "32"
        Me.lblKazeiShiireKingaku1_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ver
        Me.JalnorexLine58.Location = New System.Drawing.Point(29, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 294)
        Me.JalnorexLine58.TabIndex = 531
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ver
        Me.JalnorexLine57.Location = New System.Drawing.Point(58, 0)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 736)
        Me.JalnorexLine57.TabIndex = 531
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ver
        Me.JalnorexLine43.Location = New System.Drawing.Point(568, 0)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 984)
        Me.JalnorexLine43.TabIndex = 531
        Me.JalnorexLine43.TabStop = False
        '
        'txtKazeiShiireShotokuName
        '
        Me.txtKazeiShiireShotokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireShotokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireShotokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKazeiShiireShotokuName.Location = New System.Drawing.Point(8, 453)
        Me.txtKazeiShiireShotokuName.MaxLength = 6
        Me.txtKazeiShiireShotokuName.Multiline = True
        Me.txtKazeiShiireShotokuName.Name = "txtKazeiShiireShotokuName"
        Me.txtKazeiShiireShotokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireShotokuName.Size = New System.Drawing.Size(21, 50)
        Me.txtKazeiShiireShotokuName.TabIndex = 9
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Hor
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 983)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(777, 2)
        Me.JalnorexLine41.TabIndex = 559
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ver
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(2, 983)
        Me.JalnorexLine40.TabIndex = 558
        Me.JalnorexLine40.TabStop = False
        '
        'pnlKaribarai
        '
        Me.pnlKaribarai.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKaribarai.Controls.Add(Me.txtKazeiShiireKaribarai)
        Me.pnlKaribarai.Controls.Add(Me.lblKazeiShiireKaribarai)
        Me.pnlKaribarai.Location = New System.Drawing.Point(288, 792)
        Me.pnlKaribarai.Name = "pnlKaribarai"
        Me.pnlKaribarai.Size = New System.Drawing.Size(280, 32)
        Me.pnlKaribarai.TabIndex = 17
        '
        'txtKazeiShiireKaribarai
        '
        Me.txtKazeiShiireKaribarai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKaribarai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKaribarai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireKaribarai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai.Location = New System.Drawing.Point(112, 3)
        Me.txtKazeiShiireKaribarai.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKaribarai.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKaribarai.Name = "txtKazeiShiireKaribarai"
        Me.txtKazeiShiireKaribarai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
