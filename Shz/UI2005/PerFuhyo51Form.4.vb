Option Explicit On

Partial Public Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

    ''' <summary> InitializeComponent </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        lblFhyo5_1Kingaku21x2.Location = New System.Drawing.Point(15, 64)
        lblFhyo5_1Kingaku21x2.Name = "lblFhyo5_1Kingaku21x2"
        lblFhyo5_1Kingaku21x2.Size = New System.Drawing.Size(308, 14)
        lblFhyo5_1Kingaku21x2.TabIndex = 10
        lblFhyo5_1Kingaku21x2.Text = "④×みなし仕入率（90％・80％・70％・60％・50％・40％）"
        '
        'lblFhyo5_1Kingaku21x1
        '
        Me.lblFhyo5_1Kingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.lblFhyo5_1Kingaku21x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku21x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku21x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku21x1.Location = New System.Drawing.Point(15, 50)
        Me.lblFhyo5_1Kingaku21x1.Name = "lblFhyo5_1Kingaku21x1"
        Me.lblFhyo5_1Kingaku21x1.Size = New System.Drawing.Size(308, 14)
        Me.lblFhyo5_1Kingaku21x1.TabIndex = 9
        Me.lblFhyo5_1Kingaku21x1.Text = "（⑦F/⑥F･⑧F/⑥F･⑨F/⑥F･⑩F/⑥F･⑪F/⑥F･⑫F/⑥F）≧75％"
        '
        'lblFhyo5_1Kingaku21NoMaruKigo
        '
        lblFhyo5_1Kingaku21NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        lblFhyo5_1Kingaku21NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        lblFhyo5_1Kingaku21NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku21NoMaruKigo.Location = New System.Drawing.Point(339, 56)
        Me.lblFhyo5_1Kingaku21NoMaruKigo.Name = "lblFhyo5_1Kingaku21NoMaruKigo"
        Me.lblFhyo5_1Kingaku21NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku21NoMaruKigo.TabIndex = 1798
        Me.lblFhyo5_1Kingaku21NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku21NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblInput3Sub3x3x1KbnXUnit1
        '
        Me.lblInput3Sub3x3x1KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnXUnit1.Location = New System.Drawing.Point(484, 45)
        Me.lblInput3Sub3x3x1KbnXUnit1.Name = "lblInput3Sub3x3x1KbnXUnit1"
        Me.lblInput3Sub3x3x1KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnXUnit1.TabIndex = 1796
        Me.lblInput3Sub3x3x1KbnXUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnDUnit1
        '
        Me.lblInput3Sub3x3x1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnDUnit1.Location = New System.Drawing.Point(627, 45)
        Me.lblInput3Sub3x3x1KbnDUnit1.Name = "lblInput3Sub3x3x1KbnDUnit1"
        Me.lblInput3Sub3x3x1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnDUnit1.TabIndex = 1795
        Me.lblInput3Sub3x3x1KbnDUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnEUnit1
        '
        Me.lblInput3Sub3x3x1KbnEUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnEUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnEUnit1.Location = New System.Drawing.Point(770, 45)
        Me.lblInput3Sub3x3x1KbnEUnit1.Name = "lblInput3Sub3x3x1KbnEUnit1"
        Me.lblInput3Sub3x3x1KbnEUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnEUnit1.TabIndex = 1794
        Me.lblInput3Sub3x3x1KbnEUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnFUnit1
        '
        Me.lblInput3Sub3x3x1KbnFUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnFUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnFUnit1.Location = New System.Drawing.Point(913, 45)
        Me.lblInput3Sub3x3x1KbnFUnit1.Name = "lblInput3Sub3x3x1KbnFUnit1"
        Me.lblInput3Sub3x3x1KbnFUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnFUnit1.TabIndex = 1793
        Me.lblInput3Sub3x3x1KbnFUnit1.Text = "円"
        '
        'txtFhyo5_1Kingaku21E
        '
        txtFhyo5_1Kingaku21E.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        txtFhyo5_1Kingaku21E.CalculateValue = 0
        txtFhyo5_1Kingaku21E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        txtFhyo5_1Kingaku21E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku21E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku21E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtFhyo5_1Kingaku21E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku21E.Location = New System.Drawing.Point(645, 57)
        txtFhyo5_1Kingaku21E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_1Kingaku21E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_1Kingaku21E.Name = "txtFhyo5_1Kingaku21E"
        txtFhyo5_1Kingaku21E.ReadOnly = True
        txtFhyo5_1Kingaku21E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtFhyo5_1Kingaku21E.Size = New System.Drawing.Size(138, 25)
        txtFhyo5_1Kingaku21E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku21E.TabIndex = 97
        txtFhyo5_1Kingaku21E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtFhyo5_1Kingaku21E.Value = Nothing
        '
        'txtFhyo5_1Kingaku21D
        '
        txtFhyo5_1Kingaku21D.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        txtFhyo5_1Kingaku21D.CalculateValue = 0
        txtFhyo5_1Kingaku21D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        txtFhyo5_1Kingaku21D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku21D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku21D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtFhyo5_1Kingaku21D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku21D.Location = New System.Drawing.Point(502, 57)
        txtFhyo5_1Kingaku21D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_1Kingaku21D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_1Kingaku21D.Name = "txtFhyo5_1Kingaku21D"
        txtFhyo5_1Kingaku21D.ReadOnly = True
        txtFhyo5_1Kingaku21D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtFhyo5_1Kingaku21D.Size = New System.Drawing.Size(138, 25)
        txtFhyo5_1Kingaku21D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku21D.TabIndex = 96
        txtFhyo5_1Kingaku21D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtFhyo5_1Kingaku21D.Value = Nothing
        '
        'txtFhyo5_1Kingaku21F
        '
        txtFhyo5_1Kingaku21F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFhyo5_1Kingaku21F.CalculateValue = 0
        txtFhyo5_1Kingaku21F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        txtFhyo5_1Kingaku21F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFhyo5_1Kingaku21F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku21F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku21F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtFhyo5_1Kingaku21F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku21F.Location = New System.Drawing.Point(788, 57)
        txtFhyo5_1Kingaku21F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_1Kingaku21F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_1Kingaku21F.Name = "txtFhyo5_1Kingaku21F"
        txtFhyo5_1Kingaku21F.ReadOnly = True
        txtFhyo5_1Kingaku21F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtFhyo5_1Kingaku21F.Size = New System.Drawing.Size(138, 25)
        txtFhyo5_1Kingaku21F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku21F.TabIndex = 98
        txtFhyo5_1Kingaku21F.TabStop = False
        txtFhyo5_1Kingaku21F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtFhyo5_1Kingaku21F.Value = Nothing
        '
        'lblFhyo5_1Kingaku21No
        '
        Dim AppearancelblFhyo5_1Kingaku21No As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblFhyo5_1Kingaku21No.TextHAlignAsString = "Center"
        AppearancelblFhyo5_1Kingaku21No.TextVAlignAsString = "Middle"
        lblFhyo5_1Kingaku21No.Appearance = AppearancelblFhyo5_1Kingaku21No
        Me.lblFhyo5_1Kingaku21No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku21No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku21No.Location = New System.Drawing.Point(338, 44)
        Me.lblFhyo5_1Kingaku21No.Name = "lblFhyo5_1Kingaku21No"
        Me.lblFhyo5_1Kingaku21No.Size = New System.Drawing.Size(18, 39)
        Me.lblFhyo5_1Kingaku21No.TabIndex = 11
        Me.lblFhyo5_1Kingaku21No.Text = "21"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine67.Location = New System.Drawing.Point(336, 43)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine67.TabIndex = 65
        Me.JalnorexLine67.TabStop = False
        '
        'lblInput3Sub3x3x1KbnF2
        '
        Dim AppearancelblInput3Sub3x3x1KbnF2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblInput3Sub3x3x1KbnF2.TextHAlignAsString = "Center"
        AppearancelblInput3Sub3x3x1KbnF2.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1KbnF2.Appearance = AppearancelblInput3Sub3x3x1KbnF2
        Me.lblInput3Sub3x3x1KbnF2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnF2.Location = New System.Drawing.Point(787, 22)
        Me.lblInput3Sub3x3x1KbnF2.Name = "lblInput3Sub3x3x1KbnF2"
        Me.lblInput3Sub3x3x1KbnF2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnF2.TabIndex = 8
        Me.lblInput3Sub3x3x1KbnF2.Text = "（Ｘ＋Ｄ＋Ｅ）"
        '
        'lblInput3Sub3x3x1KbnF1
        '
        Dim AppearancelblInput3Sub3x3x1KbnF1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblInput3Sub3x3x1KbnF1.TextHAlignAsString = "Center"
        AppearancelblInput3Sub3x3x1KbnF1.TextVAlignAsString = "Bottom"
        lblInput3Sub3x3x1KbnF1.Appearance = AppearancelblInput3Sub3x3x1KbnF1
        Me.lblInput3Sub3x3x1KbnF1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnF1.Location = New System.Drawing.Point(787, 2)
        Me.lblInput3Sub3x3x1KbnF1.Name = "lblInput3Sub3x3x1KbnF1"
        Me.lblInput3Sub3x3x1KbnF1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnF1.TabIndex = 7
        Me.lblInput3Sub3x3x1KbnF1.Text = "合計 Ｆ"
        '
        'lblInput3Sub3x3x1KbnE2
        '
        Dim AppearancelblInput3Sub3x3x1KbnE2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblInput3Sub3x3x1KbnE2.TextHAlignAsString = "Center"
        AppearancelblInput3Sub3x3x1KbnE2.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1KbnE2.Appearance = AppearancelblInput3Sub3x3x1KbnE2
        Me.lblInput3Sub3x3x1KbnE2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnE2.Location = New System.Drawing.Point(645, 22)
        Me.lblInput3Sub3x3x1KbnE2.Name = "lblInput3Sub3x3x1KbnE2"
        Me.lblInput3Sub3x3x1KbnE2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnE2.TabIndex = 6
        Me.lblInput3Sub3x3x1KbnE2.Text = "Ｅ"
        '
        'lblInput3Sub3x3x1KbnE1
        '
        Dim AppearancelblInput3Sub3x3x1KbnE1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblInput3Sub3x3x1KbnE1.TextHAlignAsString = "Center"
        AppearancelblInput3Sub3x3x1KbnE1.TextVAlignAsString = "Bottom"
        lblInput3Sub3x3x1KbnE1.Appearance = AppearancelblInput3Sub3x3x1KbnE1
        Me.lblInput3Sub3x3x1KbnE1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnE1.Location = New System.Drawing.Point(645, 2)
        Me.lblInput3Sub3x3x1KbnE1.Name = "lblInput3Sub3x3x1KbnE1"
        Me.lblInput3Sub3x3x1KbnE1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnE1.TabIndex = 5
        Me.lblInput3Sub3x3x1KbnE1.Text = "税率7.8％適用分"
        '
        'lblInput3Sub3x3x1KbnD2
        '
        Dim AppearancelblInput3Sub3x3x1KbnD2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblInput3Sub3x3x1KbnD2.TextHAlignAsString = "Center"
        AppearancelblInput3Sub3x3x1KbnD2.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1KbnD2.Appearance = AppearancelblInput3Sub3x3x1KbnD2
        Me.lblInput3Sub3x3x1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnD2.Location = New System.Drawing.Point(502, 22)
        Me.lblInput3Sub3x3x1KbnD2.Name = "lblInput3Sub3x3x1KbnD2"
        Me.lblInput3Sub3x3x1KbnD2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnD2.TabIndex = 4
        Me.lblInput3Sub3x3x1KbnD2.Text = "Ｄ"
        '
        'lblInput3Sub3x3x1KbnD1
        '
        Dim AppearancelblInput3Sub3x3x1KbnD1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblInput3Sub3x3x1KbnD1.TextHAlignAsString = "Center"
        AppearancelblInput3Sub3x3x1KbnD1.TextVAlignAsString = "Bottom"
        lblInput3Sub3x3x1KbnD1.Appearance = AppearancelblInput3Sub3x3x1KbnD1
        Me.lblInput3Sub3x3x1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnD1.Location = New System.Drawing.Point(502, 2)
        Me.lblInput3Sub3x3x1KbnD1.Name = "lblInput3Sub3x3x1KbnD1"
        Me.lblInput3Sub3x3x1KbnD1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnD1.TabIndex = 3
        Me.lblInput3Sub3x3x1KbnD1.Text = "税率6.24％適用分"
        '
        'lblInput3Sub3x3x1KbnX2
        '
        Dim AppearancelblInput3Sub3x3x1KbnX2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblInput3Sub3x3x1KbnX2.TextHAlignAsString = "Center"
        AppearancelblInput3Sub3x3x1KbnX2.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1KbnX2.Appearance = AppearancelblInput3Sub3x3x1KbnX2
        Me.lblInput3Sub3x3x1KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnX2.Location = New System.Drawing.Point(359, 22)
        Me.lblInput3Sub3x3x1KbnX2.Name = "lblInput3Sub3x3x1KbnX2"
        Me.lblInput3Sub3x3x1KbnX2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnX2.TabIndex = 2
        Me.lblInput3Sub3x3x1KbnX2.Text = "Ｘ"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine68.Location = New System.Drawing.Point(785, 0)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine68.TabIndex = 55
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine69.Location = New System.Drawing.Point(642, 0)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine69.TabIndex = 54
        Me.JalnorexLine69.TabStop = False
        '
        'lblInput3Sub3x3x1KbnX1
        '
        Dim AppearancelblInput3Sub3x3x1KbnX1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblInput3Sub3x3x1KbnX1.TextHAlignAsString = "Center"
        AppearancelblInput3Sub3x3x1KbnX1.TextVAlignAsString = "Bottom"
        lblInput3Sub3x3x1KbnX1.Appearance = AppearancelblInput3Sub3x3x1KbnX1
        Me.lblInput3Sub3x3x1KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnX1.Location = New System.Drawing.Point(359, 2)
        Me.lblInput3Sub3x3x1KbnX1.Name = "lblInput3Sub3x3x1KbnX1"
        Me.lblInput3Sub3x3x1KbnX1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnX1.TabIndex = 1
        Me.lblInput3Sub3x3x1KbnX1.Text = "旧税率分小計"
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine70.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine70.TabIndex = 53
        Me.JalnorexLine70.TabStop = False
        '
        'lblInput3Sub3x3x1Keisanshiki
        '
        Dim AppearancelblInput3Sub3x3x1Keisanshiki As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        AppearancelblInput3Sub3x3x1Keisanshiki.TextHAlignAsString = "Center"
        AppearancelblInput3Sub3x3x1Keisanshiki.TextVAlignAsString = "Middle"
        lblInput3Sub3x3x1Keisanshiki.Appearance = AppearancelblInput3Sub3x3x1Keisanshiki
        Me.lblInput3Sub3x3x1Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x1Keisanshiki.Name = "lblInput3Sub3x3x1Keisanshiki"
        Me.lblInput3Sub3x3x1Keisanshiki.Size = New System.Drawing.Size(354, 40)
        Me.lblInput3Sub3x3x1Keisanshiki.TabIndex = 0
        Me.lblInput3Sub3x3x1Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine71.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine71.TabIndex = 51
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine72.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(927, 1)
        Me.JalnorexLine72.TabIndex = 52
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine73.LineWidth = 2
        Me.JalnorexLine73.Location = New System.Drawing.Point(927, 2)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine73.TabIndex = 3
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine74.TabIndex = 16
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine75.LineWidth = 2
        Me.JalnorexLine75.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine75.TabIndex = 1
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine76.LineWidth = 2
        Me.JalnorexLine76.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(2, 86)
        Me.JalnorexLine76.TabIndex = 0
        Me.JalnorexLine76.TabStop = False
        '
        'lblInput3Sub3x1SubTitle
        '
        Me.lblInput3Sub3x1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1SubTitle.Location = New System.Drawing.Point(20, 1362)
        Me.lblInput3Sub3x1SubTitle.Name = "lblInput3Sub3x1SubTitle"
        Me.lblInput3Sub3x1SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x1SubTitle.TabIndex = 7
        Me.lblInput3Sub3x1SubTitle.Text = "イ 原則計算を適用する場合"
        '
        'lblMinusComment_2
        '
        Me.lblMinusComment_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblMinusComment_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinusComment_2.Location = New System.Drawing.Point(8, 1310)
        Me.lblMinusComment_2.Name = "lblMinusComment_2"
        Me.lblMinusComment_2.Size = New System.Drawing.Size(610, 16)
        Me.lblMinusComment_2.TabIndex = 6
        Me.lblMinusComment_2.Text = "　なお、印刷の際は2段書きで上段に0円、下段の括弧内にマイナス金額を出力します。"
        '
        'lblMinusComment_1
        '
        Me.lblMinusComment_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblMinusComment_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinusComment_1.Location = New System.Drawing.Point(8, 1291)
        Me.lblMinusComment_1.Name = "lblMinusComment_1"
        Me.lblMinusComment_1.Size = New System.Drawing.Size(464, 16)
        Me.lblMinusComment_1.TabIndex = 6
        Me.lblMinusComment_1.Text = "※マイナス金額は0円として扱われます。"
        '
        'lblInput3Sub3SubTitle
        '
        Me.lblInput3Sub3SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3SubTitle.Location = New System.Drawing.Point(8, 1340)
        Me.lblInput3Sub3SubTitle.Name = "lblInput3Sub3SubTitle"
        Me.lblInput3Sub3SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3SubTitle.TabIndex = 6
        Me.lblInput3Sub3SubTitle.Text = "(3) 控除対象仕入税額の計算式区分の明細"
        '
        'pnlInput3Sub3x1
        '
        Me.pnlInput3Sub3x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_1Kingaku20X)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoR)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoRB)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoLB)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_1Kingaku20x3)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_1Kingaku20x1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoRT)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoLT)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoL)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_1Kingaku20No)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_1Kingaku20x2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnXUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnDUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnEUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnFUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_1Kingaku20E)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_1Kingaku20D)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_1Kingaku20F)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnF2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnF1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnE2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnE1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnD2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnD1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnX2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine58)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine59)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnX1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine60)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub1x1Keisanshiki)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine63)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine64)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine65)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine66)
        Me.pnlInput3Sub3x1.Location = New System.Drawing.Point(1, 1378)
        Me.pnlInput3Sub3x1.Name = "pnlInput3Sub3x1"
        Me.pnlInput3Sub3x1.Size = New System.Drawing.Size(929, 86)
        Me.pnlInput3Sub3x1.TabIndex = 6
        '
        'txtFhyo5_1Kingaku20X
        '
        txtFhyo5_1Kingaku20X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFhyo5_1Kingaku20X.CalculateValue = 0
        txtFhyo5_1Kingaku20X.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        txtFhyo5_1Kingaku20X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFhyo5_1Kingaku20X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku20X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku20X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        txtFhyo5_1Kingaku20X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo5_1Kingaku20X.Location = New System.Drawing.Point(359, 57)
        txtFhyo5_1Kingaku20X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo5_1Kingaku20X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo5_1Kingaku20X.Name = "txtFhyo5_1Kingaku20X"
        txtFhyo5_1Kingaku20X.ReadOnly = True
        txtFhyo5_1Kingaku20X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtFhyo5_1Kingaku20X.Size = New System.Drawing.Size(138, 25)
        txtFhyo5_1Kingaku20X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtFhyo5_1Kingaku20X.TabIndex = 91
        txtFhyo5_1Kingaku20X.TabStop = False
        txtFhyo5_1Kingaku20X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        txtFhyo5_1Kingaku20X.Value = Nothing
        '
        'lnKikkoKakkoR
        '
        Me.lnKikkoKakkoR.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoR.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.lnKikkoKakkoR.Location = New System.Drawing.Point(322, 52)
        Me.lnKikkoKakkoR.Name = "lnKikkoKakkoR"
        Me.lnKikkoKakkoR.Size = New System.Drawing.Size(1, 26)
        Me.lnKikkoKakkoR.TabIndex = 1796
        Me.lnKikkoKakkoR.TabStop = False
        '
        'lnKikkoKakkoRB
        '
        Me.lnKikkoKakkoRB.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoRB.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleDotted
    End Sub

End Class
