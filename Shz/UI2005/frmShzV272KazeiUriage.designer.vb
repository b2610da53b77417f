Partial Class frmShzV272KazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''--------------------------------------------------------------------------------
    '''　<summary>
    '''　Windows フォーム デザイナーで必要です。
    '''　</summary>
    '''--------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlBody = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKazeigaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNougyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFudousan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNougyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageShotokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlKariuke = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKazeiUriageKariuke = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKariuke = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageKingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKingaku17_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linWaru = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriage16Zeikomi_4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriage16Zeikomi_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriage16Zeikomi_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriage16Zeikomi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriage16Zeikomi_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiUriageKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageKingaku9_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku17_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku17_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku9_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku8_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku8_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku7_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku7_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku6_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku6_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku5_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku5_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku4_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku4_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku3_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku3_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku2_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku1_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.BusinessLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.BusinessLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShotoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFudousan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKirisute = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku17_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku15_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku16_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku11_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku12_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku13_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku14_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku2_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiUriageKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku1_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku2_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku3_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku4_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku5_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku6_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku7_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku8_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku9_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiUriageKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku10_No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageKingaku1_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.pnlBody.SuspendLayout()
        CType(Me.txtKazeiUriageShotokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKariuke.SuspendLayout()
        CType(Me.txtKazeiUriageKariuke, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriage16Zeikomi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageKingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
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
        appearance1.TextHAlignAsString = "Center"
        Me.lblTitle.Appearance = appearance1
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(850, 15)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "課 税 売 上 高 計 算 表"
        '
        'pnlBody
        '
        Me.pnlBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBody.AutoScroll = True
        Me.pnlBody.Controls.Add(Me.lblKazeigaku1)
        Me.pnlBody.Controls.Add(Me.lblNougyo1)
        Me.pnlBody.Controls.Add(Me.JalnorexLine32)
        Me.pnlBody.Controls.Add(Me.JalnorexLine39)
        Me.pnlBody.Controls.Add(Me.JalnorexLine52)
        Me.pnlBody.Controls.Add(Me.JalnorexLine50)
        Me.pnlBody.Controls.Add(Me.JalnorexLine59)
        Me.pnlBody.Controls.Add(Me.JalnorexLine47)
        Me.pnlBody.Controls.Add(Me.JalnorexLine61)
        Me.pnlBody.Controls.Add(Me.JalnorexLine57)
        Me.pnlBody.Controls.Add(Me.JalnorexLine56)
        Me.pnlBody.Controls.Add(Me.JalnorexLine55)
        Me.pnlBody.Controls.Add(Me.JalnorexLine54)
        Me.pnlBody.Controls.Add(Me.JalnorexLine53)
        Me.pnlBody.Controls.Add(Me.JalnorexLine49)
        Me.pnlBody.Controls.Add(Me.JalnorexLine48)
        Me.pnlBody.Controls.Add(Me.JalnorexLine45)
        Me.pnlBody.Controls.Add(Me.lblFudousan2)
        Me.pnlBody.Controls.Add(Me.JalnorexLine44)
        Me.pnlBody.Controls.Add(Me.JalnorexLine60)
        Me.pnlBody.Controls.Add(Me.JalnorexLine34)
        Me.pnlBody.Controls.Add(Me.JalnorexLine33)
        Me.pnlBody.Controls.Add(Me.lblNougyo)
        Me.pnlBody.Controls.Add(Me.lblEigyo)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageShotokuName)
        Me.pnlBody.Controls.Add(Me.JalnorexLine42)
        Me.pnlBody.Controls.Add(Me.JalnorexLine41)
        Me.pnlBody.Controls.Add(Me.pnlKariuke)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku2)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku1)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku3)
        Me.pnlBody.Controls.Add(Me.JalnorexLine38)
        Me.pnlBody.Controls.Add(Me.JalnorexLine36)
        Me.pnlBody.Controls.Add(Me.JalnorexLine35)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku17)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku17_1)
        Me.pnlBody.Controls.Add(Me.linWaru)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriage16Zeikomi_4)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriage16Zeikomi_3)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriage16Zeikomi_2)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriage16Zeikomi)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriage16Zeikomi_1)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku16)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku15)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku14)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku13)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku12)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku11)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku10)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku9)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku6)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku9_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku17_3)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku17_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku9_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku8_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku8_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku7_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku7_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku6_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku6_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku5_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku5_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku4_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku4_1)
        Me.pnlBody.Controls.Add(Me.JalnorexLine30)
        Me.pnlBody.Controls.Add(Me.JalnorexLine29)
        Me.pnlBody.Controls.Add(Me.JalnorexLine28)
        Me.pnlBody.Controls.Add(Me.JalnorexLine27)
        Me.pnlBody.Controls.Add(Me.JalnorexLine26)
        Me.pnlBody.Controls.Add(Me.JalnorexLine25)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku3_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku3_1)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku2_2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku1_2)
        Me.pnlBody.Controls.Add(Me.BusinessLabel2)
        Me.pnlBody.Controls.Add(Me.BusinessLabel1)
        Me.pnlBody.Controls.Add(Me.lblShotoku2)
        Me.pnlBody.Controls.Add(Me.lblShotoku1)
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
        Me.pnlBody.Controls.Add(Me.JalnorexLine12)
        Me.pnlBody.Controls.Add(Me.JalnorexLine9)
        Me.pnlBody.Controls.Add(Me.JalnorexLine8)
        Me.pnlBody.Controls.Add(Me.JalnorexLine7)
        Me.pnlBody.Controls.Add(Me.JalnorexLine5)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku17_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku15_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku16_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku11_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku12_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku13_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku14_No)
        Me.pnlBody.Controls.Add(Me.JalnorexLine4)
        Me.pnlBody.Controls.Add(Me.lblKazeigaku)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku16)
        Me.pnlBody.Controls.Add(Me.JalnorexLine3)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku15)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku14)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku13)
        Me.pnlBody.Controls.Add(Me.JalnorexLine2)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku12)
        Me.pnlBody.Controls.Add(Me.lblUriagedaka)
        Me.pnlBody.Controls.Add(Me.JalnorexLine24)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku2_1)
        Me.pnlBody.Controls.Add(Me.JalnorexLine23)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku8)
        Me.pnlBody.Controls.Add(Me.JalnorexLine10)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku7)
        Me.pnlBody.Controls.Add(Me.JalnorexLine11)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku5)
        Me.pnlBody.Controls.Add(Me.JalnorexLine13)
        Me.pnlBody.Controls.Add(Me.txtKazeiUriageKingaku4)
        Me.pnlBody.Controls.Add(Me.JalnorexLine6)
        Me.pnlBody.Controls.Add(Me.JalnorexLine43)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku1_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku2_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku3_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku4_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku5_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku6_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku7_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku8_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku9_No)
        Me.pnlBody.Controls.Add(Me.JalnorexLine1)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku11)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku10_No)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku10)
        Me.pnlBody.Controls.Add(Me.lblKazeiUriageKingaku1_1)
        Me.pnlBody.Controls.Add(Me.JalnorexLine22)
        Me.pnlBody.Location = New System.Drawing.Point(24, 70)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(794, 443)
        Me.pnlBody.TabIndex = 0
        '
        'lblKazeigaku1
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeigaku1.Appearance = appearance2
        Me.lblKazeigaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeigaku1.Location = New System.Drawing.Point(16, 813)
        Me.lblKazeigaku1.Name = "lblKazeigaku1"
        Me.lblKazeigaku1.Size = New System.Drawing.Size(30, 152)
        Me.lblKazeigaku1.TabIndex = 1817
        Me.lblKazeigaku1.Text = "課税標準額の計算"
        '
        'lblNougyo1
        '
        appearance3.TextHAlignAsString = "Center"
        Me.lblNougyo1.Appearance = appearance3
        Me.lblNougyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNougyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNougyo1.Location = New System.Drawing.Point(34, 200)
        Me.lblNougyo1.Name = "lblNougyo1"
        Me.lblNougyo1.Size = New System.Drawing.Size(19, 80)
        Me.lblNougyo1.TabIndex = 1816
        Me.lblNougyo1.Text = "農　　業"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｖ
        Me.JalnorexLine32.Location = New System.Drawing.Point(58, 786)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 210)
        Me.JalnorexLine32.TabIndex = 531
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｖ
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(775, -30)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 1026)
        Me.JalnorexLine39.TabIndex = 531
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine52.Location = New System.Drawing.Point(58, 936)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(719, 1)
        Me.JalnorexLine52.TabIndex = 557
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 785)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine50.TabIndex = 557
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｖ
        Me.JalnorexLine59.Location = New System.Drawing.Point(29, -49)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 344)
        Me.JalnorexLine59.TabIndex = 531
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine47.Location = New System.Drawing.Point(59, 687)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(716, 1)
        Me.JalnorexLine47.TabIndex = 557
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine61.Location = New System.Drawing.Point(29, 148)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine61.TabIndex = 557
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine57.Location = New System.Drawing.Point(59, 50)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(716, 1)
        Me.JalnorexLine57.TabIndex = 557
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine56.Location = New System.Drawing.Point(59, 197)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(716, 1)
        Me.JalnorexLine56.TabIndex = 557
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine55.Location = New System.Drawing.Point(59, 246)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(716, 1)
        Me.JalnorexLine55.TabIndex = 557
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine54.Location = New System.Drawing.Point(59, 344)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(716, 1)
        Me.JalnorexLine54.TabIndex = 557
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine53.Location = New System.Drawing.Point(59, 393)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(716, 1)
        Me.JalnorexLine53.TabIndex = 557
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine49.Location = New System.Drawing.Point(59, 491)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(716, 1)
        Me.JalnorexLine49.TabIndex = 557
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine48.Location = New System.Drawing.Point(59, 540)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(716, 1)
        Me.JalnorexLine48.TabIndex = 557
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine45.Location = New System.Drawing.Point(59, 638)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(716, 1)
        Me.JalnorexLine45.TabIndex = 557
        Me.JalnorexLine45.TabStop = False
        '
        'lblFudousan2
        '
        appearance4.TextHAlignAsString = "Center"
        Me.lblFudousan2.Appearance = appearance4
        Me.lblFudousan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudousan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudousan2.Location = New System.Drawing.Point(28, 310)
        Me.lblFudousan2.Name = "lblFudousan2"
        Me.lblFudousan2.Size = New System.Drawing.Size(19, 123)
        Me.lblFudousan2.TabIndex = 64
        Me.lblFudousan2.Text = "課税売上高"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｖ
        Me.JalnorexLine44.Location = New System.Drawing.Point(58, -49)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 733)
        Me.JalnorexLine44.TabIndex = 531
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｖ
        Me.JalnorexLine60.Location = New System.Drawing.Point(568, -23)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 960)
        Me.JalnorexLine60.TabIndex = 531
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 441)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine34.TabIndex = 532
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 295)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine33.TabIndex = 531
        Me.JalnorexLine33.TabStop = False
        '
        'lblNougyo
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblNougyo.Appearance = appearance5
        Me.lblNougyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNougyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNougyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNougyo.Location = New System.Drawing.Point(29, 148)
        Me.lblNougyo.Name = "lblNougyo"
        Me.lblNougyo.Size = New System.Drawing.Size(30, 148)
        Me.lblNougyo.TabIndex = 6
        '
        'lblEigyo
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblEigyo.Appearance = appearance6
        Me.lblEigyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEigyo.Location = New System.Drawing.Point(29, -3)
        Me.lblEigyo.Name = "lblEigyo"
        Me.lblEigyo.Size = New System.Drawing.Size(30, 160)
        Me.lblEigyo.TabIndex = 2
        Me.lblEigyo.Text = "営  業  等  "
        '
        'txtKazeiUriageShotokuName
        '
        Me.txtKazeiUriageShotokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageShotokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageShotokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKazeiUriageShotokuName.Location = New System.Drawing.Point(8, 454)
        Me.txtKazeiUriageShotokuName.MaxLength = 6
        Me.txtKazeiUriageShotokuName.Multiline = True
        Me.txtKazeiUriageShotokuName.Name = "txtKazeiUriageShotokuName"
        Me.txtKazeiUriageShotokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageShotokuName.Size = New System.Drawing.Size(21, 50)
        Me.txtKazeiUriageShotokuName.TabIndex = 9
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｈ
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 994)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine42.TabIndex = 555
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ｖ
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, -49)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(2, 1043)
        Me.JalnorexLine41.TabIndex = 554
        Me.JalnorexLine41.TabStop = False
        '
        'pnlKariuke
        '
        Me.pnlKariuke.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKariuke.Controls.Add(Me.txtKazeiUriageKariuke)
        Me.pnlKariuke.Controls.Add(Me.lblKazeiUriageKariuke)
        Me.pnlKariuke.Location = New System.Drawing.Point(280, 792)
        Me.pnlKariuke.Name = "pnlKariuke"
        Me.pnlKariuke.Size = New System.Drawing.Size(280, 32)
        Me.pnlKariuke.TabIndex = 17
        '
        'txtKazeiUriageKariuke
        '
        Me.txtKazeiUriageKariuke.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKariuke.ClearAction = GrapeCity.Win.Input.ClearAction.DeleteAllText
        Me.txtKazeiUriageKariuke.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKariuke.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageKariuke.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKariuke.Location = New System.Drawing.Point(113, 4)
        Me.txtKazeiUriageKariuke.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKariuke.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKariuke.Name = "txtKazeiUriageKariuke"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
