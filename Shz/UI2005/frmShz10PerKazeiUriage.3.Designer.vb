Partial Class frmShz10PerKazeiUriage
    Inherits frmShz8PerTreePageBase

    'フォームの詳細は、Windows フォームデザイナーを使用して編集できます。
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKazeiUriageKingaku7E
        '
        Me.txtKazeiUriageKingaku7E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku7E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku7E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7E.TabIndex = 27
        Me.txtKazeiUriageKingaku7E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriageKingaku7E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku7D
        '
        Me.txtKazeiUriageKingaku7D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku7D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueEmptyText
        Me.txtKazeiUriageKingaku7D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku7D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7D.Location = New System.Drawing.Point(562, 82)
        Me.txtKazeiUriageKingaku7D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku7D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku7D.Name = "txtKazeiUriageKingaku7D"
        Me.txtKazeiUriageKingaku7D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku7D.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku7D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7D.TabIndex = 26
        Me.txtKazeiUriageKingaku7D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriageKingaku7D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Level1
        Me.JalnorexLine49.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine49.TabIndex = 1976
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Level1Line
        Me.JalnorexLine54.Location = New System.Drawing.Point(415, 74)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine54.TabIndex = 2005
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Level1Line
        Me.JalnorexLine11.Location = New System.Drawing.Point(845, 32)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine11.TabIndex = 1978
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Level1Line
        Me.JalnorexLine9.Location = New System.Drawing.Point(702, 10)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine9.TabIndex = 1977
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Level1Line
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(987, 1)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 205)
        Me.JalnorexLine42.TabIndex = 2004
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Level1
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine24.TabIndex = 1911
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Level1
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine16.TabIndex = 1888
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Level1
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine15.TabIndex = 1887
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Level1Line
        Me.JalnorexLine5.Location = New System.Drawing.Point(394, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 205)
        Me.JalnorexLine5.TabIndex = 1914
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Level1Line
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(2, 240)
        Me.JalnorexLine51.TabIndex = 1999
        Me.JalnorexLine51.TabStop = False
        '
        'Row1001Label4
        '
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Bottom"
        Me.Row1001Label4.Appearance = Appearance52
        Me.Row1001Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Row1001Label4.JustifyFull = True
        Me.Row1001Label4.JustifyPaddingLeft = 100
        Me.Row1001Label4.JustifyPaddingRight = 100
        Me.Row1001Label4.Location = New System.Drawing.Point(703, 10)
        Me.Row1001Label4.Name = "Row1001Label4"
        Me.Row1001Label4.Size = New System.Drawing.Size(285, 18)
        Me.Row1001Label4.TabIndex = 1991
        Me.Row1001Label4.Text = "R1.10.1以後"
        '
        'Row0930Label4
        '
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Bottom"
        Me.Row0930Label4.Appearance = Appearance50
        Me.Row0930Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Row0930Label4.JustifyFull = True
        Me.Row0930Label4.JustifyPaddingLeft = 30
        Me.Row0930Label4.JustifyPaddingRight = 30
        Me.Row0930Label4.Location = New System.Drawing.Point(562, 10)
        Me.Row0930Label4.Name = "Row0930Label4"
        Me.Row0930Label4.Size = New System.Drawing.Size(141, 18)
        Me.Row0930Label4.TabIndex = 1990
        Me.Row0930Label4.Text = "R1.9.30以前"
        '
        'FxLabel41
        '
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Bottom"
        Me.FxLabel41.Appearance = Appearance101
        Me.FxLabel41.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.FxLabel41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel41.JustifyFull = True
        Me.FxLabel41.Location = New System.Drawing.Point(854, 32)
        Me.FxLabel41.Name = "FxLabel41"
        Me.FxLabel41.Size = New System.Drawing.Size(129, 20)
        Me.FxLabel41.TabIndex = 1989
        Me.FxLabel41.Text = "うち標準税率"
        '
        'FxLabel42
        '
        Appearance100.TextHAlignAsString = "Right"
        Appearance100.TextVAlignAsString = "Middle"
        Me.FxLabel42.Appearance = Appearance100
        Me.FxLabel42.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.FxLabel42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel42.Location = New System.Drawing.Point(883, 52)
        Me.FxLabel42.Name = "FxLabel42"
        Me.FxLabel42.Size = New System.Drawing.Size(100, 20)
        Me.FxLabel42.TabIndex = 1988
        Me.FxLabel42.Text = "7.8％適用分"
        '
        'ExLabel42
        '
        Appearance99.TextHAlignAsString = "Right"
        Appearance99.TextVAlignAsString = "Middle"
        Me.ExLabel42.Appearance = Appearance99
        Me.ExLabel42.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ExLabel42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExLabel42.Location = New System.Drawing.Point(740, 52)
        Me.ExLabel42.Name = "ExLabel42"
        Me.ExLabel42.Size = New System.Drawing.Size(100, 20)
        Me.ExLabel42.TabIndex = 1987
        Me.ExLabel42.Text = "6.24％適用分"
        '
        'ExLabel41
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Bottom"
        Me.ExLabel41.Appearance = Appearance98
        Me.ExLabel41.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ExLabel41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExLabel41.JustifyFull = True
        Me.ExLabel41.Location = New System.Drawing.Point(711, 32)
        Me.ExLabel41.Name = "ExLabel41"
        Me.ExLabel41.Size = New System.Drawing.Size(129, 20)
        Me.ExLabel41.TabIndex = 1986
        Me.ExLabel41.Text = "うち軽減税率"
        '
        'DxLabel41
        '
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Bottom"
        Me.DxLabel41.Appearance = Appearance97
        Me.DxLabel41.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.DxLabel41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DxLabel41.JustifyFull = True
        Me.DxLabel41.Location = New System.Drawing.Point(567, 32)
        Me.DxLabel41.Name = "DxLabel41"
        Me.DxLabel41.Size = New System.Drawing.Size(130, 20)
        Me.DxLabel41.TabIndex = 1984
        Me.DxLabel41.Text = "うち旧税率"
        '
        'DxLabel42
        '
        Appearance94.TextHAlignAsString = "Right"
        Appearance94.TextVAlignAsString = "Middle"
        Me.DxLabel42.Appearance = Appearance94
        Me.DxLabel42.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.DxLabel42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DxLabel42.Location = New System.Drawing.Point(587, 52)
        Me.DxLabel42.Name = "DxLabel42"
        Me.DxLabel42.Size = New System.Drawing.Size(110, 20)
        Me.DxLabel42.TabIndex = 1985
        Me.DxLabel42.Text = "6.3％適用分"
        '
        'JalnorexLine268
        '
        Me.JalnorexLine268.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine268.LineType = Framework.UI.JalnorexLine.LineTypes.Level1
        Me.JalnorexLine268.LineWidth = 2
        Me.JalnorexLine268.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine268.Name = "JalnorexLine268"
        Me.JalnorexLine268.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine268.TabIndex = 1878
        Me.JalnorexLine268.TabStop = False
        '
        'JalnorexLine320
        '
        Me.JalnorexLine320.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine320.LineType = Framework.UI.JalnorexLine.LineTypes.Level1
        Me.JalnorexLine320.LineWidth = 2
        Me.JalnorexLine320.Location = New System.Drawing.Point(0, 196)
        Me.JalnorexLine320.Name = "JalnorexLine320"
        Me.JalnorexLine320.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine320.TabIndex = 38
        Me.JalnorexLine320.TabStop = False
        '
        'txtKazeiUriageKingaku9F
        '
        Me.txtKazeiUriageKingaku9F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueEmptyText
        Me.txtKazeiUriageKingaku9F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku9F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9F.Location = New System.Drawing.Point(848, 164)
        Me.txtKazeiUriageKingaku9F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9F.Name = "txtKazeiUriageKingaku9F"
        Me.txtKazeiUriageKingaku9F.ReadOnly = True
        Me.txtKazeiUriageKingaku9F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku9F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku9F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9F.TabIndex = 36
        Me.txtKazeiUriageKingaku9F.TabStop = False
        Me.txtKazeiUriageKingaku9F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriageKingaku9F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiUriageKingaku9No
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku9No.Appearance = Appearance80
        Me.lblKazeiUriageKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku9No.Location = New System.Drawing.Point(397, 160)
        Me.lblKazeiUriageKingaku9No.Name = "lblKazeiUriageKingaku9No"
        Me.lblKazeiUriageKingaku9No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku9No.TabIndex = 11
        Me.lblKazeiUriageKingaku9No.Text = "⑨"
        '
        'lblKazeiUriageKingaku7No
        '
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku7No.Appearance = Appearance92
        Me.lblKazeiUriageKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku7No.Location = New System.Drawing.Point(397, 78)
        Me.lblKazeiUriageKingaku7No.Name = "lblKazeiUriageKingaku7No"
        Me.lblKazeiUriageKingaku7No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku7No.TabIndex = 25
        Me.lblKazeiUriageKingaku7No.Text = "⑦"
        '
        'lblHeaderGyomu4
        '
        Appearance58.TextHAlignAsString = "Left"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblHeaderGyomu4.Appearance = Appearance58
        Me.lblHeaderGyomu4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderGyomu4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderGyomu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderGyomu4.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderGyomu4.Name = "lblHeaderGyomu4"
        Me.lblHeaderGyomu4.Size = New System.Drawing.Size(341, 75)
        Me.lblHeaderGyomu4.TabIndex = 1939
        Me.lblHeaderGyomu4.Text = "(4)業務用資産の譲渡所得に係る課税売上高"
        '
        'lblKazeiUriageKingaku8No
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku8No.Appearance = Appearance60
        Me.lblKazeiUriageKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku8No.Location = New System.Drawing.Point(397, 119)
        Me.lblKazeiUriageKingaku8No.Name = "lblKazeiUriageKingaku8No"
        Me.lblKazeiUriageKingaku8No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku8No.TabIndex = 33
        Me.lblKazeiUriageKingaku8No.Text = "⑧"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Level1
        Me.JalnorexLine44.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine44.TabIndex = 1938
        Me.JalnorexLine44.TabStop = False
        '
        'txtKazeiUriageKingaku7
        '
        Me.txtKazeiUriageKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueEmptyText
        Me.txtKazeiUriageKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku7.Location = New System.Drawing.Point(418, 82)
        Me.txtKazeiUriageKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku7.Name = "txtKazeiUriageKingaku7"
        Me.txtKazeiUriageKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku7.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku7.TabIndex = 25
        Me.txtKazeiUriageKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriageKingaku7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku8
        '
        Me.txtKazeiUriageKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueEmptyText
        Me.txtKazeiUriageKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku8.Location = New System.Drawing.Point(418, 123)
        Me.txtKazeiUriageKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku8.Name = "txtKazeiUriageKingaku8"
        Me.txtKazeiUriageKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku8.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku8.TabIndex = 29
        Me.txtKazeiUriageKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriageKingaku8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiUriageKingaku9
        '
        Me.txtKazeiUriageKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueEmptyText
        Me.txtKazeiUriageKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9.Location = New System.Drawing.Point(418, 164)
        Me.txtKazeiUriageKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9.Name = "txtKazeiUriageKingaku9"
        Me.txtKazeiUriageKingaku9.ReadOnly = True
        Me.txtKazeiUriageKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku9.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9.TabIndex = 33
        Me.txtKazeiUriageKingaku9.TabStop = False
        Me.txtKazeiUriageKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriageKingaku9.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiUriageKingaku7
        '
        Appearance93.TextHAlignAsString = "Left"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku7.Appearance = Appearance93
        Me.lblKazeiUriageKingaku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku7.Location = New System.Drawing.Point(17, 74)
        Me.lblKazeiUriageKingaku7.Name = "lblKazeiUriageKingaku7"
        Me.lblKazeiUriageKingaku7.Size = New System.Drawing.Size(305, 42)
        Me.lblKazeiUriageKingaku7.TabIndex = 1780
        Me.lblKazeiUriageKingaku7.Text = "業務用固定資産等の譲渡収入金額"
        '
        'lblKazeiUriageKingaku8
        '
        Appearance95.TextHAlignAsString = "Left"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku8.Appearance = Appearance95
        Me.lblKazeiUriageKingaku8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku8.Location = New System.Drawing.Point(17, 115)
        Me.lblKazeiUriageKingaku8.Name = "lblKazeiUriageKingaku8"
        Me.lblKazeiUriageKingaku8.Size = New System.Drawing.Size(305, 42)
        Me.lblKazeiUriageKingaku8.TabIndex = 1780
        Me.lblKazeiUriageKingaku8.Text = "⑦のうち、課税売上げにならないもの"
        '
        'lblKazeiUriageKingaku9
        '
        Appearance96.TextHAlignAsString = "Left"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku9.Appearance = Appearance96
        Me.lblKazeiUriageKingaku9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku9.Location = New System.Drawing.Point(17, 156)
        Me.lblKazeiUriageKingaku9.Name = "lblKazeiUriageKingaku9"
        Me.lblKazeiUriageKingaku9.Size = New System.Drawing.Size(313, 41)
        Me.lblKazeiUriageKingaku9.TabIndex = 1780
        Me.lblKazeiUriageKingaku9.Text = "差引課税売上高（⑦－⑧）"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Level1Line
        Me.JalnorexLine35.Location = New System.Drawing.Point(558, 9)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine35.TabIndex = 1916
        Me.JalnorexLine35.TabStop = False
        '
        'lblHeaderKingaku4
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku4.Appearance = Appearance64
        Me.lblHeaderKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku4.JustifyFull = True
        Me.lblHeaderKingaku4.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku4.JustifyPaddingRight = 40
        Me.lblHeaderKingaku4.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku4.Name = "lblHeaderKingaku4"
        Me.lblHeaderKingaku4.Size = New System.Drawing.Size(165, 75)
        Me.lblHeaderKingaku4.TabIndex = 1913
        Me.lblHeaderKingaku4.Text = "金額"
        '
        'pnlInput6
        '
        Me.pnlInput6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput6.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine160)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku13x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku13x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku13x1)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12x1)
        Me.pnlInput6.Controls.Add(Me.YenUnitLabel5)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageZeikomi13)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageZeikomi12)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11x3)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput6.Controls.Add(Me.lblHeaderJoto6)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine212)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku12No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku13No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiUriageKingaku11)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiUriageKariuke11)

    End Sub

End Class
