Partial Public Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerFuhyo51))
        Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlInput3Sub3x1.SuspendLayout()
        CType(Me.txtFhyo5_1Kingaku20X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku20E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku20D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku20F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput3Sub2.SuspendLayout()
        CType(Me.txtFhyo5_1Kingaku19X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku18X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku17X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku16X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku15X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku14X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku19F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku19E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku19D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku18E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku18D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku17E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku17D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku16E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku16D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku15E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku15D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku14E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku14D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku13X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku18F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku17F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku16F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku15F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku14F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku13F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku13D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku13E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput3Sub1.SuspendLayout()
        CType(Me.txtFhyo5_1Kingaku12X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku11X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku10X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku9X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku8X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku7X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku6X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku12FWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku12F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku12E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku12D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku11E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku11D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku10E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku10D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku9E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku9D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku11FWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku10FWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku9FWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku8FWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku7FWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku11F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku6D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku10F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku8E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku7D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku8D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku9F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku8F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku7F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku6F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput2.SuspendLayout()
        CType(Me.txtFhyo5_1Shiireritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku5X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku5F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtFhyo4_1Kingaku1_1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1_1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku3X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku2X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1_1X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1_1F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo4_1Kingaku1F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku4X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku2D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku3D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku4F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku3F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku2F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo5_1Kingaku1F, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.TabIndex = 164
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(4, 8)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 60
        Me.lblTitle1.Text = "第４－(４)号様式"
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
        Me.uclFixGuide.TabIndex = 1
        Me.uclFixGuide.TabStop = False
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2x3SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x2x3)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x2x2)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2x2SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2x1SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x2x1)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x1SubTitle)
        Me.pnlBase.Controls.Add(Me.lblMinusComment_2)
        Me.pnlBase.Controls.Add(Me.lblMinusComment_1)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x1)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub2)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub2SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub1)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub1SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Title)
        Me.pnlBase.Controls.Add(Me.pnlInput2)
        Me.pnlBase.Controls.Add(Me.lblInput2Title)
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Controls.Add(Me.lblInput1Title)
        Me.pnlBase.Location = New System.Drawing.Point(4, 48)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(841, 463)
        Me.pnlBase.TabIndex = 0
        '
        'lblInput3Sub3x2x3SubTitle
        '
        Me.lblInput3Sub3x2x3SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x3SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x3SubTitle.Location = New System.Drawing.Point(20, 2319)
        Me.lblInput3Sub3x2x3SubTitle.Name = "lblInput3Sub3x2x3SubTitle"
        Me.lblInput3Sub3x2x3SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x3SubTitle.TabIndex = 9
        Me.lblInput3Sub3x2x3SubTitle.Text = "ハ 上記の計算式区分から選択した控除対象仕入税額"
        '
        'pnlInput3Sub3x2x3
        '
        Me.pnlInput3Sub3x2x3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_1Kingaku37X)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_1Keisanshiki37F)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_1Kingaku37x4)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnXUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnDUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnEUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnFUnit1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_1Kingaku37MaruKigo)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_1Kingaku37x2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_1Kingaku37x1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_1Kingaku37NoMaruKigo)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_1Kingaku37E)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_1Kingaku37D)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.txtFhyo5_1Kingaku37F)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine97)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnF2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnF1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnE2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnE1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnD2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnD1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnX2)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine98)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine99)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3KbnX1)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine100)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblInput3Sub3x3x3Komoku)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine101)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine102)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine103)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine104)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine105)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.JalnorexLine106)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_1Kingaku37x3)
        Me.pnlInput3Sub3x2x3.Controls.Add(Me.lblFhyo5_1Kingaku37No)
        Me.pnlInput3Sub3x2x3.Location = New System.Drawing.Point(1, 2335)
        Me.pnlInput3Sub3x2x3.Name = "pnlInput3Sub3x2x3"
        Me.pnlInput3Sub3x2x3.Size = New System.Drawing.Size(929, 85)
        Me.pnlInput3Sub3x2x3.TabIndex = 9
        '
        'txtFhyo5_1Kingaku37X
        '
        Me.txtFhyo5_1Kingaku37X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku37X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku37X.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullOrInitialValue
        Me.txtFhyo5_1Kingaku37X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku37X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku37X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku37X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku37X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku37X.Location = New System.Drawing.Point(359, 56)
        Me.txtFhyo5_1Kingaku37X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku37X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku37X.Name = "txtFhyo5_1Kingaku37X"
        Me.txtFhyo5_1Kingaku37X.ReadOnly = True
        Me.txtFhyo5_1Kingaku37X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPrevControl})
        Me.txtFhyo5_1Kingaku37X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku37X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku37X.TabIndex = 160
        Me.txtFhyo5_1Kingaku37X.TabStop = False
        Me.txtFhyo5_1Kingaku37X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku37X.Value = Nothing
        '
        'txtFhyo5_1Keisanshiki37F
        '
        Me.txtFhyo5_1Keisanshiki37F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Keisanshiki37F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Keisanshiki37F.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullOrInitialValue
        Me.txtFhyo5_1Keisanshiki37F.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFhyo5_1Keisanshiki37F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_1Keisanshiki37F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Keisanshiki37F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Keisanshiki37F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_1Keisanshiki37F.Location = New System.Drawing.Point(285, 53)
        Me.txtFhyo5_1Keisanshiki37F.MaxValue = New Decimal(New Integer() {36, 0, 0, 0})
        Me.txtFhyo5_1Keisanshiki37F.MinValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtFhyo5_1Keisanshiki37F.Name = "txtFhyo5_1Keisanshiki37F"
        Me.txtFhyo5_1Keisanshiki37F.ReadOnly = True
        Me.txtFhyo5_1Keisanshiki37F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPrevControl})
        Me.txtFhyo5_1Keisanshiki37F.Size = New System.Drawing.Size(38, 20)
        Me.txtFhyo5_1Keisanshiki37F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Keisanshiki37F.TabIndex = 159
        Me.txtFhyo5_1Keisanshiki37F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtFhyo5_1Keisanshiki37F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Keisanshiki37F.Value = Nothing
        '
        'lblFhyo5_1Kingaku37x4
        '
        Appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku37x4.Appearance = Appearance
        Me.lblFhyo5_1Kingaku37x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku37x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku37x4.JustifyFull = True
        Me.lblFhyo5_1Kingaku37x4.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku37x4.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku37x4.Location = New System.Drawing.Point(11, 63)
        Me.lblFhyo5_1Kingaku37x4.Name = "lblFhyo5_1Kingaku37x4"
        Me.lblFhyo5_1Kingaku37x4.Size = New System.Drawing.Size(254, 20)
        Me.lblFhyo5_1Kingaku37x4.TabIndex = 10
        Me.lblFhyo5_1Kingaku37x4.Tag = ""
        Me.lblFhyo5_1Kingaku37x4.Text = "の内から選択した金額"
        '
        'lblInput3Sub3x3x3KbnXUnit1
        '
        Me.lblInput3Sub3x3x3KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnXUnit1.Location = New System.Drawing.Point(484, 45)
        Me.lblInput3Sub3x3x3KbnXUnit1.Name = "lblInput3Sub3x3x3KbnXUnit1"
        Me.lblInput3Sub3x3x3KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnXUnit1.TabIndex = 1800
        Me.lblInput3Sub3x3x3KbnXUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnDUnit1
        '
        Me.lblInput3Sub3x3x3KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnDUnit1.Location = New System.Drawing.Point(627, 45)
        Me.lblInput3Sub3x3x3KbnDUnit1.Name = "lblInput3Sub3x3x3KbnDUnit1"
        Me.lblInput3Sub3x3x3KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnDUnit1.TabIndex = 1799
        Me.lblInput3Sub3x3x3KbnDUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnEUnit1
        '
        Me.lblInput3Sub3x3x3KbnEUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnEUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnEUnit1.Location = New System.Drawing.Point(770, 45)
        Me.lblInput3Sub3x3x3KbnEUnit1.Name = "lblInput3Sub3x3x3KbnEUnit1"
        Me.lblInput3Sub3x3x3KbnEUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnEUnit1.TabIndex = 1798
        Me.lblInput3Sub3x3x3KbnEUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnFUnit1
        '
        Me.lblInput3Sub3x3x3KbnFUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnFUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnFUnit1.Location = New System.Drawing.Point(913, 45)
        Me.lblInput3Sub3x3x3KbnFUnit1.Name = "lblInput3Sub3x3x3KbnFUnit1"
        Me.lblInput3Sub3x3x3KbnFUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnFUnit1.TabIndex = 1797
        Me.lblInput3Sub3x3x3KbnFUnit1.Text = "円"
        '
        'lblFhyo5_1Kingaku37MaruKigo
        '
        Me.lblFhyo5_1Kingaku37MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku37MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku37MaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku37MaruKigo.Location = New System.Drawing.Point(246, 46)
        Me.lblFhyo5_1Kingaku37MaruKigo.Name = "lblFhyo5_1Kingaku37MaruKigo"
        Me.lblFhyo5_1Kingaku37MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku37MaruKigo.TabIndex = 805
        Me.lblFhyo5_1Kingaku37MaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku37MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku37x2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku37x2.Appearance = Appearance23
        Me.lblFhyo5_1Kingaku37x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku37x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku37x2.Location = New System.Drawing.Point(244, 43)
        Me.lblFhyo5_1Kingaku37x2.Name = "lblFhyo5_1Kingaku37x2"
        Me.lblFhyo5_1Kingaku37x2.Size = New System.Drawing.Size(20, 24)
        Me.lblFhyo5_1Kingaku37x2.TabIndex = 804
        Me.lblFhyo5_1Kingaku37x2.Text = "36"
        '
        'lblFhyo5_1Kingaku37x1
        '
        Me.lblFhyo5_1Kingaku37x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku37x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_1Kingaku37x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku37x1.Location = New System.Drawing.Point(11, 46)
        Me.lblFhyo5_1Kingaku37x1.Name = "lblFhyo5_1Kingaku37x1"
        Me.lblFhyo5_1Kingaku37x1.Size = New System.Drawing.Size(232, 20)
        Me.lblFhyo5_1Kingaku37x1.TabIndex = 803
        Me.lblFhyo5_1Kingaku37x1.Text = "選択可能な計算式区分（⑳～"
        '
        'lblFhyo5_1Kingaku37NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku37NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku37NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku37NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku37NoMaruKigo.Location = New System.Drawing.Point(339, 55)
        Me.lblFhyo5_1Kingaku37NoMaruKigo.Name = "lblFhyo5_1Kingaku37NoMaruKigo"
        Me.lblFhyo5_1Kingaku37NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku37NoMaruKigo.TabIndex = 801
        Me.lblFhyo5_1Kingaku37NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku37NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtFhyo5_1Kingaku37E
        '
        Me.txtFhyo5_1Kingaku37E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku37E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku37E.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullOrInitialValue
        Me.txtFhyo5_1Kingaku37E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku37E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku37E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku37E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku37E.Location = New System.Drawing.Point(645, 56)
        Me.txtFhyo5_1Kingaku37E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku37E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku37E.Name = "txtFhyo5_1Kingaku37E"
        Me.txtFhyo5_1Kingaku37E.ReadOnly = True
        Me.txtFhyo5_1Kingaku37E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPrevControl})
        Me.txtFhyo5_1Kingaku37E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku37E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku37E.TabIndex = 162
        Me.txtFhyo5_1Kingaku37E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku37E.Value = Nothing
        '
        'txtFhyo5_1Kingaku37D
        '
        Me.txtFhyo5_1Kingaku37D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku37D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku37D.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullOrInitialValue
        Me.txtFhyo5_1Kingaku37D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku37D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku37D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku37D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku37D.Location = New System.Drawing.Point(502, 56)
        Me.txtFhyo5_1Kingaku37D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku37D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku37D.Name = "txtFhyo5_1Kingaku37D"
        Me.txtFhyo5_1Kingaku37D.ReadOnly = True
        Me.txtFhyo5_1Kingaku37D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPrevControl})
        Me.txtFhyo5_1Kingaku37D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku37D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku37D.TabIndex = 161
        Me.txtFhyo5_1Kingaku37D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku37D.Value = Nothing
        '
        'txtFhyo5_1Kingaku37F
        '
        Me.txtFhyo5_1Kingaku37F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku37F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku37F.ClearAction = GrapeCity.Win.Input.ClearAction.ToNullOrInitialValue
        Me.txtFhyo5_1Kingaku37F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku37F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku37F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku37F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku37F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku37F.Location = New System.Drawing.Point(788, 56)
        Me.txtFhyo5_1Kingaku37F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku37F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku37F.Name = "txtFhyo5_1Kingaku37F"
        Me.txtFhyo5_1Kingaku37F.ReadOnly = True
        Me.txtFhyo5_1Kingaku37F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPrevControl})
        Me.txtFhyo5_1Kingaku37F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku37F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku37F.TabIndex = 163
        Me.txtFhyo5_1Kingaku37F.TabStop = False
        Me.txtFhyo5_1Kingaku37F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku37F.Value = Nothing
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine97.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine97.Location = New System.Drawing.Point(336, 43)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine97.TabIndex = 65
        Me.JalnorexLine97.TabStop = False
        '
        'lblInput3Sub3x3x3KbnF2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnF2.Appearance = Appearance24
        Me.lblInput3Sub3x3x3KbnF2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnF2.Location = New System.Drawing.Point(788, 22)
        Me.lblInput3Sub3x3x3KbnF2.Name = "lblInput3Sub3x3x3KbnF2"
        Me.lblInput3Sub3x3x3KbnF2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x3KbnF2.TabIndex = 8
        Me.lblInput3Sub3x3x3KbnF2.Text = "（Ｘ＋Ｄ＋Ｅ）"
        '
        'lblInput3Sub3x3x3KbnF1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnF1.Appearance = Appearance25
        Me.lblInput3Sub3x3x3KbnF1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnF1.Location = New System.Drawing.Point(788, 2)
        Me.lblInput3Sub3x3x3KbnF1.Name = "lblInput3Sub3x3x3KbnF1"
        Me.lblInput3Sub3x3x3KbnF1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x3KbnF1.TabIndex = 7
        Me.lblInput3Sub3x3x3KbnF1.Text = "合計 Ｆ"
        '
        'lblInput3Sub3x3x3KbnE2
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnE2.Appearance = Appearance26
        Me.lblInput3Sub3x3x3KbnE2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
