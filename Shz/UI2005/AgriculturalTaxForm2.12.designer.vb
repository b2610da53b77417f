Partial Public Class frmShzVR060KazeiNogyo
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' デザイナのサポートに必要なメソッドです。コード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.Location = New System.Drawing.Point(1, 71)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(1175, 2)
        Me.JalnorexLine128.TabIndex = 1325
        Me.JalnorexLine128.TabStop = False
        '
        'txtNogyoKazei4F
        '
        Me.txtNogyoKazei4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4F.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei4F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4F.Location = New System.Drawing.Point(891, 284)
        Me.txtNogyoKazei4F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4F.Name = "txtNogyoKazei4F"
        Me.txtNogyoKazei4F.ReadOnly = True
        Me.txtNogyoKazei4F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei4F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei4F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4F.TabIndex = 26
        Me.txtNogyoKazei4F.TabStop = False
        Me.txtNogyoKazei4F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei4F.Value = Nothing
        '
        'txtNogyoKazeiMiseiF
        '
        Me.txtNogyoKazeiMiseiF.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazeiMiseiF.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazeiMiseiF.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazeiMiseiF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazeiMiseiF.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazeiMiseiF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiF.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiMiseiF.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazeiMiseiF.Location = New System.Drawing.Point(891, 243)
        Me.txtNogyoKazeiMiseiF.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazeiMiseiF.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazeiMiseiF.Name = "txtNogyoKazeiMiseiF"
        Me.txtNogyoKazeiMiseiF.ReadOnly = True
        Me.txtNogyoKazeiMiseiF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazeiMiseiF.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazeiMiseiF.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiF.TabIndex = 21
        Me.txtNogyoKazeiMiseiF.TabStop = False
        Me.txtNogyoKazeiMiseiF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazeiMiseiF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazeiMiseiF.Value = Nothing
        '
        'txtNogyoKazei2JigyoF
        '
        Me.txtNogyoKazei2JigyoF.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei2JigyoF.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2JigyoF.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei2JigyoF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei2JigyoF.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei2JigyoF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoF.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2JigyoF.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei2JigyoF.Location = New System.Drawing.Point(891, 161)
        Me.txtNogyoKazei2JigyoF.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2JigyoF.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2JigyoF.Name = "txtNogyoKazei2JigyoF"
        Me.txtNogyoKazei2JigyoF.ReadOnly = True
        Me.txtNogyoKazei2JigyoF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei2JigyoF.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei2JigyoF.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoF.TabIndex = 13
        Me.txtNogyoKazei2JigyoF.TabStop = False
        Me.txtNogyoKazei2JigyoF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2JigyoF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei2JigyoF.Value = Nothing
        '
        'txtNogyoKazei2KajiF
        '
        Me.txtNogyoKazei2KajiF.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei2KajiF.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2KajiF.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei2KajiF.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei2KajiF.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei2KajiF.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2KajiF.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2KajiF.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei2KajiF.Location = New System.Drawing.Point(891, 120)
        Me.txtNogyoKazei2KajiF.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2KajiF.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2KajiF.Name = "txtNogyoKazei2KajiF"
        Me.txtNogyoKazei2KajiF.ReadOnly = True
        Me.txtNogyoKazei2KajiF.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei2KajiF.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei2KajiF.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2KajiF.TabIndex = 8
        Me.txtNogyoKazei2KajiF.TabStop = False
        Me.txtNogyoKazei2KajiF.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2KajiF.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei2KajiF.Value = Nothing
        '
        'txtNogyoKazei3F
        '
        Me.txtNogyoKazei3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3F.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei3F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei3F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei3F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei3F.Location = New System.Drawing.Point(891, 202)
        Me.txtNogyoKazei3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3F.Name = "txtNogyoKazei3F"
        Me.txtNogyoKazei3F.ReadOnly = True
        Me.txtNogyoKazei3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei3F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei3F.TabIndex = 18
        Me.txtNogyoKazei3F.TabStop = False
        Me.txtNogyoKazei3F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei3F.Value = Nothing
        '
        'txtNogyoKazei1F
        '
        Me.txtNogyoKazei1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1F.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei1F.Location = New System.Drawing.Point(891, 86)
        Me.txtNogyoKazei1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1F.Name = "txtNogyoKazei1F"
        Me.txtNogyoKazei1F.ReadOnly = True
        Me.txtNogyoKazei1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei1F.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei1F.TabIndex = 4
        Me.txtNogyoKazei1F.TabStop = False
        Me.txtNogyoKazei1F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei1F.Value = Nothing
        '
        'lblYenF
        '
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblYenF.Appearance = appearance54
        Me.lblYenF.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenF.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenF.Location = New System.Drawing.Point(1016, 73)
        Me.lblYenF.Name = "lblYenF"
        Me.lblYenF.Size = New System.Drawing.Size(16, 15)
        Me.lblYenF.TabIndex = 1289
        Me.lblYenF.Text = "円"
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine141.Location = New System.Drawing.Point(888, 10)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(1, 430)
        Me.JalnorexLine141.TabIndex = 1282
        Me.JalnorexLine141.TabStop = False
        '
        'txtNogyoKazei6A
        '
        Me.txtNogyoKazei6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei6A.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei6A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei6A.Location = New System.Drawing.Point(176, 366)
        Me.txtNogyoKazei6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei6A.Name = "txtNogyoKazei6A"
        Me.txtNogyoKazei6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei6A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei6A.TabIndex = 28
        Me.txtNogyoKazei6A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei6A.Value = Nothing
        '
        'txtNogyoKazei4D
        '
        Me.txtNogyoKazei4D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4D.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei4D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4D.Location = New System.Drawing.Point(606, 284)
        Me.txtNogyoKazei4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4D.Name = "txtNogyoKazei4D"
        Me.txtNogyoKazei4D.ReadOnly = True
        Me.txtNogyoKazei4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei4D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei4D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4D.TabIndex = 25
        Me.txtNogyoKazei4D.TabStop = False
        Me.txtNogyoKazei4D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei4D.Value = Nothing
        '
        'txtNogyoKazei4C
        '
        Me.txtNogyoKazei4C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4C.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei4C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4C.Location = New System.Drawing.Point(462, 284)
        Me.txtNogyoKazei4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4C.Name = "txtNogyoKazei4C"
        Me.txtNogyoKazei4C.ReadOnly = True
        Me.txtNogyoKazei4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei4C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4C.TabIndex = 24
        Me.txtNogyoKazei4C.TabStop = False
        Me.txtNogyoKazei4C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei4C.Value = Nothing
        '
        'txtNogyoKazei4B
        '
        Me.txtNogyoKazei4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei4B.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei4B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei4B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei4B.Location = New System.Drawing.Point(319, 284)
        Me.txtNogyoKazei4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei4B.Name = "txtNogyoKazei4B"
        Me.txtNogyoKazei4B.ReadOnly = True
        Me.txtNogyoKazei4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei4B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei4B.TabIndex = 23
        Me.txtNogyoKazei4B.TabStop = False
        Me.txtNogyoKazei4B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei4B.Value = Nothing
        '
        'txtNogyoKazeiMiseiD
        '
        Me.txtNogyoKazeiMiseiD.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazeiMiseiD.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazeiMiseiD.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiD.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiMiseiD.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiD.Location = New System.Drawing.Point(606, 243)
        Me.txtNogyoKazeiMiseiD.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazeiMiseiD.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazeiMiseiD.Name = "txtNogyoKazeiMiseiD"
        Me.txtNogyoKazeiMiseiD.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazeiMiseiD.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazeiMiseiD.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiD.TabIndex = 20
        Me.txtNogyoKazeiMiseiD.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazeiMiseiD.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazeiMiseiD.Value = Nothing
        '
        'txtNogyoKazeiMiseiC
        '
        Me.txtNogyoKazeiMiseiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazeiMiseiC.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazeiMiseiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazeiMiseiC.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazeiMiseiC.Location = New System.Drawing.Point(462, 243)
        Me.txtNogyoKazeiMiseiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazeiMiseiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazeiMiseiC.Name = "txtNogyoKazeiMiseiC"
        Me.txtNogyoKazeiMiseiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazeiMiseiC.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazeiMiseiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazeiMiseiC.TabIndex = 19
        Me.txtNogyoKazeiMiseiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazeiMiseiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazeiMiseiC.Value = Nothing
        '
        'JalnorexLine167
        '
        Me.JalnorexLine167.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine167.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine167.Location = New System.Drawing.Point(317, 235)
        Me.JalnorexLine167.Name = "JalnorexLine167"
        Me.JalnorexLine167.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine167.TabIndex = 1220
        Me.JalnorexLine167.TabStop = False
        '
        'JalnorexLine168
        '
        Me.JalnorexLine168.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine168.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine168.Location = New System.Drawing.Point(174, 235)
        Me.JalnorexLine168.Name = "JalnorexLine168"
        Me.JalnorexLine168.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine168.TabIndex = 1219
        Me.JalnorexLine168.TabStop = False
        '
        'txtNogyoKazei2JigyoD
        '
        Me.txtNogyoKazei2JigyoD.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2JigyoD.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNogyoKazei2JigyoD.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoD.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2JigyoD.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2JigyoD.Location = New System.Drawing.Point(606, 161)
        Me.txtNogyoKazei2JigyoD.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2JigyoD.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2JigyoD.Name = "txtNogyoKazei2JigyoD"
        Me.txtNogyoKazei2JigyoD.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei2JigyoD.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei2JigyoD.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNogyoKazei2JigyoD.TabIndex = 12
        Me.txtNogyoKazei2JigyoD.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2JigyoD.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei2JigyoD.Value = Nothing
        '
        'txtNogyoKazei2JigyoC
        '
        Me.txtNogyoKazei2JigyoC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei2JigyoC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2JigyoC.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
    End Sub

End Class
