Partial Class frmShzVR051Fuhyo6

    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
		Me.lblsubTitle3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblsubTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblsubTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.pnlMiddle = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
		Me.txtFhyo6Kingaku7B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblFhyo6Kingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblFhyo6Kingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.txtFhyo6Kingaku7C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.lblFhyo6Kingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblKomoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuA2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuB2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuB2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuA2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblTotalC2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblTotalC2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.pnlunder = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
		Me.txtFhyo6Kingaku8B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblFhyo6Kingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.txtFhyo6Kingaku8C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.lblFhyo6Kingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.txtFhyo6Kingaku8A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblKomoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuA3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuB3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuB3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuA3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblTotalC3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblTotalC3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.pnlLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
		Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblFhyo6Kingaku6x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblFhyo6Kingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblFhyo6Kingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblFhyo6Kingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblFhyo6Kingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.pnlKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
		Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.txtFhyo6Kingaku6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku5B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
		Me.txtFhyo6Kingaku2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
		Me.txtFhyo6Kingaku1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
		Me.txtFhyo6Kingaku1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
		Me.lblZeiritsuA1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.txtFhyo6Kingaku1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.lblYen3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblYen2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.lblYen1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine141 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.JalnorexLine140 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
		Me.txtFhyo6Kingaku6C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku5C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
		Me.txtFhyo6Kingaku3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
		Me.txtFhyo6Kingaku3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
		Me.lblTotalC1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblTotalC1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuB1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuB1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.lblZeiritsuA1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
		Me.pnlMain.SuspendLayout()
		Me.pnlMiddle.SuspendLayout()
		CType(Me.txtFhyo6Kingaku7B, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku7A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku7C, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlunder.SuspendLayout()
		CType(Me.txtFhyo6Kingaku8B, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku8C, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku8A, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlLabel.SuspendLayout()
		Me.pnlKingaku.SuspendLayout()
		CType(Me.txtFhyo6Kingaku6A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku4B, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku4A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku6B, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku5B, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku5A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku2B, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku2A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku1B, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku1C, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku6C, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku2C, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku3C, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku5C, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku4C, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku3B, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFhyo6Kingaku3A, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.btnAffirmation.ExecuteEnterClick = False
		Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
		Me.btnAffirmation.MoveShiftEnter = True
		Me.btnAffirmation.TabIndex = 24
		Appearance1.TextVAlignAsString = "Middle"
		Me.lblTitle2.Appearance = Appearance1
		Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTitle2.Location = New System.Drawing.Point(8, 28)
		Me.lblTitle2.Name = "lblTitle2"
		Me.lblTitle2.Size = New System.Drawing.Size(420, 16)
		Me.lblTitle2.TabIndex = 539
		Me.lblTitle2.Text = "付表６　税率別消費税額計算表"
		Appearance2.TextVAlignAsString = "Middle"
		Me.lblTitle1.Appearance = Appearance2
		Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTitle1.Location = New System.Drawing.Point(8, 8)
		Me.lblTitle1.Name = "lblTitle1"
		Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
		Me.lblTitle1.TabIndex = 538
		Me.lblTitle1.Text = "第４－(１３)号様式"
		Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
		Me.pnlMain.AutoScroll = True
		Me.pnlMain.Controls.Add(Me.lblsubTitle3)
		Me.pnlMain.Controls.Add(Me.lblsubTitle1)
		Me.pnlMain.Controls.Add(Me.lblsubTitle2)
		Me.pnlMain.Controls.Add(Me.pnlMiddle)
		Me.pnlMain.Controls.Add(Me.pnlunder)
		Me.pnlMain.Controls.Add(Me.pnlLabel)
		Me.pnlMain.Controls.Add(Me.pnlKingaku)
		Me.pnlMain.Location = New System.Drawing.Point(2, 48)
		Me.pnlMain.Name = "pnlMain"
		Me.pnlMain.Size = New System.Drawing.Size(710, 456)
		Me.pnlMain.TabIndex = 0
		Appearance3.TextVAlignAsString = "Middle"
		Me.lblsubTitle3.Appearance = Appearance3
		Me.lblsubTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblsubTitle3.Location = New System.Drawing.Point(3, 560)
		Me.lblsubTitle3.Name = "lblsubTitle3"
		Me.lblsubTitle3.Size = New System.Drawing.Size(420, 16)
		Me.lblsubTitle3.TabIndex = 1015
		Me.lblsubTitle3.Text = "Ⅲ　貸倒れに係る税額"
		Appearance4.TextVAlignAsString = "Middle"
		Me.lblsubTitle1.Appearance = Appearance4
		Me.lblsubTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblsubTitle1.Location = New System.Drawing.Point(3, 21)
		Me.lblsubTitle1.Name = "lblsubTitle1"
		Me.lblsubTitle1.Size = New System.Drawing.Size(615, 16)
		Me.lblsubTitle1.TabIndex = 1015
		Me.lblsubTitle1.Text = "Ⅰ　課税標準額に対する消費税額及び控除対象仕入税額の計算の基礎となる消費税額"
		Appearance5.TextVAlignAsString = "Middle"
		Me.lblsubTitle2.Appearance = Appearance5
		Me.lblsubTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblsubTitle2.Location = New System.Drawing.Point(3, 417)
		Me.lblsubTitle2.Name = "lblsubTitle2"
		Me.lblsubTitle2.Size = New System.Drawing.Size(420, 16)
		Me.lblsubTitle2.TabIndex = 1015
		Me.lblsubTitle2.Text = "Ⅱ　控除対象仕入税額とみなされる特別控除税額"
		Me.pnlMiddle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.pnlMiddle.Controls.Add(Me.txtFhyo6Kingaku7B)
		Me.pnlMiddle.Controls.Add(Me.txtFhyo6Kingaku7A)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine18)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine19)
		Me.pnlMiddle.Controls.Add(Me.lblFhyo6Kingaku7No)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine20)
		Me.pnlMiddle.Controls.Add(Me.lblFhyo6Kingaku7x2)
		Me.pnlMiddle.Controls.Add(Me.txtFhyo6Kingaku7C)
		Me.pnlMiddle.Controls.Add(Me.lblFhyo6Kingaku7x1)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine21)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine22)
		Me.pnlMiddle.Controls.Add(Me.lblKomoku1)
		Me.pnlMiddle.Controls.Add(Me.lblZeiritsuA2x2)
		Me.pnlMiddle.Controls.Add(Me.lblZeiritsuB2x1)
		Me.pnlMiddle.Controls.Add(Me.lblZeiritsuB2x2)
		Me.pnlMiddle.Controls.Add(Me.lblZeiritsuA2x1)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine23)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine24)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine25)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine26)
		Me.pnlMiddle.Controls.Add(Me.JalnorexLine27)
		Me.pnlMiddle.Controls.Add(Me.lblTotalC2x1)
		Me.pnlMiddle.Controls.Add(Me.lblTotalC2x2)
		Me.pnlMiddle.Location = New System.Drawing.Point(1, 434)
		Me.pnlMiddle.Name = "pnlMiddle"
		Me.pnlMiddle.Size = New System.Drawing.Size(691, 101)
		Me.pnlMiddle.TabIndex = 3
		Me.txtFhyo6Kingaku7B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo6Kingaku7B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo6Kingaku7B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
		Me.txtFhyo6Kingaku7B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo6Kingaku7B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo6Kingaku7B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo6Kingaku7B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo6Kingaku7B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo6Kingaku7B.Location = New System.Drawing.Point(391, 63)
		Me.txtFhyo6Kingaku7B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo6Kingaku7B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo6Kingaku7B.Name = "txtFhyo6Kingaku7B"
		Me.txtFhyo6Kingaku7B.ReadOnly = True
		Me.txtFhyo6Kingaku7B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtFhyo6Kingaku7B.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo6Kingaku7B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo6Kingaku7B.TabIndex = 19
		Me.txtFhyo6Kingaku7B.TabStop = False
		Me.txtFhyo6Kingaku7B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo6Kingaku7B.Value = Nothing
		Me.txtFhyo6Kingaku7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo6Kingaku7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo6Kingaku7A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
		Me.txtFhyo6Kingaku7A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo6Kingaku7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo6Kingaku7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo6Kingaku7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo6Kingaku7A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo6Kingaku7A.Location = New System.Drawing.Point(238, 63)
		Me.txtFhyo6Kingaku7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo6Kingaku7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo6Kingaku7A.Name = "txtFhyo6Kingaku7A"
		Me.txtFhyo6Kingaku7A.ReadOnly = True
		Me.txtFhyo6Kingaku7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtFhyo6Kingaku7A.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo6Kingaku7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo6Kingaku7A.TabIndex = 18
		Me.txtFhyo6Kingaku7A.TabStop = False
		Me.txtFhyo6Kingaku7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo6Kingaku7A.Value = Nothing
		Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine18.Location = New System.Drawing.Point(536, 0)
		Me.JalnorexLine18.Name = "JalnorexLine18"
		Me.JalnorexLine18.Size = New System.Drawing.Size(1, 100)
		Me.JalnorexLine18.TabIndex = 1017
		Me.JalnorexLine18.TabStop = False
		Me.JalnorexLine18.Text = "ｃ"
		Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine19.Location = New System.Drawing.Point(383, 0)
		Me.JalnorexLine19.Name = "JalnorexLine19"
		Me.JalnorexLine19.Size = New System.Drawing.Size(1, 100)
		Me.JalnorexLine19.TabIndex = 1017
		Me.JalnorexLine19.TabStop = False
		Me.JalnorexLine19.Text = "ｃ"
		Appearance6.TextHAlignAsString = "Center"
		Appearance6.TextVAlignAsString = "Middle"
		Me.lblFhyo6Kingaku7No.Appearance = Appearance6
		Me.lblFhyo6Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblFhyo6Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblFhyo6Kingaku7No.Location = New System.Drawing.Point(208, 53)
		Me.lblFhyo6Kingaku7No.Name = "lblFhyo6Kingaku7No"
		Me.lblFhyo6Kingaku7No.Size = New System.Drawing.Size(19, 44)
		Me.lblFhyo6Kingaku7No.TabIndex = 1016
		Me.lblFhyo6Kingaku7No.Text = "⑦"
		Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine20.Location = New System.Drawing.Point(204, 50)
		Me.JalnorexLine20.Name = "JalnorexLine20"
		Me.JalnorexLine20.Size = New System.Drawing.Size(1, 50)
		Me.JalnorexLine20.TabIndex = 1015
		Me.JalnorexLine20.TabStop = False
		Appearance7.TextVAlignAsString = "Middle"
		Me.lblFhyo6Kingaku7x2.Appearance = Appearance7
		Me.lblFhyo6Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblFhyo6Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblFhyo6Kingaku7x2.JustifyPaddingLeft = 1
		Me.lblFhyo6Kingaku7x2.JustifyPaddingRight = 1
		Me.lblFhyo6Kingaku7x2.Location = New System.Drawing.Point(3, 77)
		Me.lblFhyo6Kingaku7x2.Name = "lblFhyo6Kingaku7x2"
		Me.lblFhyo6Kingaku7x2.Size = New System.Drawing.Size(200, 14)
		Me.lblFhyo6Kingaku7x2.TabIndex = 1013
		Me.lblFhyo6Kingaku7x2.Text = "（　  ⑥ 　×　 80 　％ 　 ）"
		Me.txtFhyo6Kingaku7C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo6Kingaku7C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo6Kingaku7C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
		Me.txtFhyo6Kingaku7C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo6Kingaku7C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo6Kingaku7C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo6Kingaku7C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo6Kingaku7C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo6Kingaku7C.Location = New System.Drawing.Point(544, 63)
		Me.txtFhyo6Kingaku7C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo6Kingaku7C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo6Kingaku7C.Name = "txtFhyo6Kingaku7C"
		Me.txtFhyo6Kingaku7C.ReadOnly = True
		Me.txtFhyo6Kingaku7C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtFhyo6Kingaku7C.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo6Kingaku7C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo6Kingaku7C.TabIndex = 20
		Me.txtFhyo6Kingaku7C.TabStop = False
		Me.txtFhyo6Kingaku7C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo6Kingaku7C.Value = Nothing
		Appearance8.TextVAlignAsString = "Middle"
		Me.lblFhyo6Kingaku7x1.Appearance = Appearance8
		Me.lblFhyo6Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblFhyo6Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblFhyo6Kingaku7x1.JustifyFull = True
		Me.lblFhyo6Kingaku7x1.JustifyPaddingLeft = 1
		Me.lblFhyo6Kingaku7x1.JustifyPaddingRight = 1
		Me.lblFhyo6Kingaku7x1.Location = New System.Drawing.Point(3, 62)
		Me.lblFhyo6Kingaku7x1.Name = "lblFhyo6Kingaku7x1"
		Me.lblFhyo6Kingaku7x1.Size = New System.Drawing.Size(200, 14)
		Me.lblFhyo6Kingaku7x1.TabIndex = 1014
		Me.lblFhyo6Kingaku7x1.Text = "特別控除税額"
		Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine21.LineWidth = 2
		Me.JalnorexLine21.Location = New System.Drawing.Point(229, 0)
		Me.JalnorexLine21.Name = "JalnorexLine21"
		Me.JalnorexLine21.Size = New System.Drawing.Size(2, 100)
		Me.JalnorexLine21.TabIndex = 1012
		Me.JalnorexLine21.TabStop = False
		Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Default
		Me.JalnorexLine22.LineWidth = 2
		Me.JalnorexLine22.Location = New System.Drawing.Point(0, 50)
		Me.JalnorexLine22.Name = "JalnorexLine22"
		Me.JalnorexLine22.Size = New System.Drawing.Size(690, 2)
		Me.JalnorexLine22.TabIndex = 1011
		Me.JalnorexLine22.TabStop = False
		Appearance9.TextVAlignAsString = "Middle"
		Me.lblKomoku1.Appearance = Appearance9
		Me.lblKomoku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKomoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKomoku1.JustifyPaddingLeft = 120
		Me.lblKomoku1.JustifyPaddingRight = 120
		Me.lblKomoku1.Location = New System.Drawing.Point(2, 2)
		Me.lblKomoku1.Name = "lblKomoku1"
		Me.lblKomoku1.Size = New System.Drawing.Size(228, 48)
		Me.lblKomoku1.TabIndex = 1007
		Me.lblKomoku1.Text = "　　　項　　　　　　　　目"
		Appearance10.TextHAlignAsString = "Center"
		Appearance10.TextVAlignAsString = "Top"
		Me.lblZeiritsuA2x2.Appearance = Appearance10
		Me.lblZeiritsuA2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblZeiritsuA2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblZeiritsuA2x2.JustifyPaddingLeft = 30
		Me.lblZeiritsuA2x2.JustifyPaddingRight = 30
		Me.lblZeiritsuA2x2.Location = New System.Drawing.Point(231, 26)
		Me.lblZeiritsuA2x2.Name = "lblZeiritsuA2x2"
		Me.lblZeiritsuA2x2.Size = New System.Drawing.Size(152, 24)
		Me.lblZeiritsuA2x2.TabIndex = 1008
		Me.lblZeiritsuA2x2.Text = "Ａ"
		Appearance11.TextHAlignAsString = "Center"
		Appearance11.TextVAlignAsString = "Bottom"
		Me.lblZeiritsuB2x1.Appearance = Appearance11
		Me.lblZeiritsuB2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblZeiritsuB2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblZeiritsuB2x1.JustifyPaddingLeft = 30
		Me.lblZeiritsuB2x1.JustifyPaddingRight = 30
		Me.lblZeiritsuB2x1.Location = New System.Drawing.Point(384, 2)
		Me.lblZeiritsuB2x1.Name = "lblZeiritsuB2x1"
		Me.lblZeiritsuB2x1.Size = New System.Drawing.Size(152, 24)
		Me.lblZeiritsuB2x1.TabIndex = 1005
		Me.lblZeiritsuB2x1.Text = "税率7.8％適用分"
		Appearance12.TextHAlignAsString = "Center"
		Appearance12.TextVAlignAsString = "Top"
		Me.lblZeiritsuB2x2.Appearance = Appearance12
		Me.lblZeiritsuB2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblZeiritsuB2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblZeiritsuB2x2.JustifyPaddingLeft = 30
		Me.lblZeiritsuB2x2.JustifyPaddingRight = 30
		Me.lblZeiritsuB2x2.Location = New System.Drawing.Point(384, 26)
		Me.lblZeiritsuB2x2.Name = "lblZeiritsuB2x2"
		Me.lblZeiritsuB2x2.Size = New System.Drawing.Size(152, 24)
		Me.lblZeiritsuB2x2.TabIndex = 1009
		Me.lblZeiritsuB2x2.Text = "Ｂ"
		Appearance13.TextHAlignAsString = "Center"
		Appearance13.TextVAlignAsString = "Bottom"
		Me.lblZeiritsuA2x1.Appearance = Appearance13
		Me.lblZeiritsuA2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblZeiritsuA2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblZeiritsuA2x1.JustifyPaddingLeft = 30
		Me.lblZeiritsuA2x1.JustifyPaddingRight = 30
		Me.lblZeiritsuA2x1.Location = New System.Drawing.Point(231, 2)
		Me.lblZeiritsuA2x1.Name = "lblZeiritsuA2x1"
		Me.lblZeiritsuA2x1.Size = New System.Drawing.Size(152, 24)
		Me.lblZeiritsuA2x1.TabIndex = 1004
		Me.lblZeiritsuA2x1.Text = "税率6.24％適用分"
		Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine23.LineWidth = 2
		Me.JalnorexLine23.Location = New System.Drawing.Point(689, 0)
		Me.JalnorexLine23.Name = "JalnorexLine23"
		Me.JalnorexLine23.Size = New System.Drawing.Size(2, 100)
		Me.JalnorexLine23.TabIndex = 1003
		Me.JalnorexLine23.TabStop = False
		Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Right
		Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine24.Location = New System.Drawing.Point(690, 2)
		Me.JalnorexLine24.Name = "JalnorexLine24"
		Me.JalnorexLine24.Size = New System.Drawing.Size(1, 97)
		Me.JalnorexLine24.TabIndex = 892
		Me.JalnorexLine24.TabStop = False
		Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Left
		Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine25.LineWidth = 2
		Me.JalnorexLine25.Location = New System.Drawing.Point(0, 2)
		Me.JalnorexLine25.Name = "JalnorexLine25"
		Me.JalnorexLine25.Size = New System.Drawing.Size(2, 97)
		Me.JalnorexLine25.TabIndex = 606
		Me.JalnorexLine25.TabStop = False
		Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine26.Dock = System.Windows.Forms.DockStyle.Top
		Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Default
		Me.JalnorexLine26.LineWidth = 2
		Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
		Me.JalnorexLine26.Name = "JalnorexLine26"
		Me.JalnorexLine26.Size = New System.Drawing.Size(691, 2)
		Me.JalnorexLine26.TabIndex = 608
		Me.JalnorexLine26.TabStop = False
		Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine27.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Default
		Me.JalnorexLine27.LineWidth = 2
		Me.JalnorexLine27.Location = New System.Drawing.Point(0, 99)
		Me.JalnorexLine27.Name = "JalnorexLine27"
		Me.JalnorexLine27.Size = New System.Drawing.Size(691, 2)
		Me.JalnorexLine27.TabIndex = 609
		Me.JalnorexLine27.TabStop = False
		Appearance14.TextHAlignAsString = "Center"
		Appearance14.TextVAlignAsString = "Bottom"
		Me.lblTotalC2x1.Appearance = Appearance14
		Me.lblTotalC2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblTotalC2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTotalC2x1.JustifyPaddingLeft = 30
		Me.lblTotalC2x1.JustifyPaddingRight = 30
		Me.lblTotalC2x1.Location = New System.Drawing.Point(537, 2)
		Me.lblTotalC2x1.Name = "lblTotalC2x1"
		Me.lblTotalC2x1.Size = New System.Drawing.Size(152, 24)
		Me.lblTotalC2x1.TabIndex = 1006
		Me.lblTotalC2x1.Text = "合計 Ｃ"
		Appearance15.TextHAlignAsString = "Center"
		Appearance15.TextVAlignAsString = "Top"
		Me.lblTotalC2x2.Appearance = Appearance15
		Me.lblTotalC2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))

		Call InitializeComponentPart2()

		Call InitializeComponentPart3()

		Call InitializeComponentPart4()

		Call InitializeComponentPart5()

	End Sub

End Class
