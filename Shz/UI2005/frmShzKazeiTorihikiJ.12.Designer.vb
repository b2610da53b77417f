Partial Public Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase

    '''<summary>
    ''' デザイナ サポートに必要なメソッドです。
    ''' コード エディタを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'txtGaityuKotinC
        '
        Me.txtGaityuKotinC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGaityuKotinC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtGaityuKotinC.Location = New System.Drawing.Point(545, 495)
        Me.txtGaityuKotinC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGaityuKotinC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGaityuKotinC.Name = "txtGaityuKotinC"
        Me.txtGaityuKotinC.ReadOnly = True
        Me.txtGaityuKotinC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGaityuKotinC.Size = New System.Drawing.Size(160, 21)
        Me.txtGaityuKotinC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaityuKotinC.TabIndex = 1100
        Me.txtGaityuKotinC.TabStop = False
        Me.txtGaityuKotinC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGaityuKotinC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGaityuKotinC.Value = Nothing
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine104.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine104.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine104.Location = New System.Drawing.Point(543, 493)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine104.TabIndex = 1099
        Me.JalnorexLine104.TabStop = False
        '
        'txtGaityuKotinB
        '
        Me.txtGaityuKotinB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGaityuKotinB.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtGaityuKotinB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGaityuKotinB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaityuKotinB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaityuKotinB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGaityuKotinB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtGaityuKotinB.Location = New System.Drawing.Point(382, 495)
        Me.txtGaityuKotinB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGaityuKotinB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGaityuKotinB.Name = "txtGaityuKotinB"
        Me.txtGaityuKotinB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGaityuKotinB.Size = New System.Drawing.Size(160, 21)
        Me.txtGaityuKotinB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaityuKotinB.TabIndex = 31
        Me.txtGaityuKotinB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGaityuKotinB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGaityuKotinB.Value = Nothing
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine105.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine105.Location = New System.Drawing.Point(380, 493)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine105.TabIndex = 1097
        Me.JalnorexLine105.TabStop = False
        '
        'txtGaityuKotinA
        '
        Me.txtGaityuKotinA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGaityuKotinA.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtGaityuKotinA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGaityuKotinA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaityuKotinA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaityuKotinA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGaityuKotinA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtGaityuKotinA.Location = New System.Drawing.Point(219, 495)
        Me.txtGaityuKotinA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGaityuKotinA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGaityuKotinA.Name = "txtGaityuKotinA"
        Me.txtGaityuKotinA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGaityuKotinA.Size = New System.Drawing.Size(160, 21)
        Me.txtGaityuKotinA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaityuKotinA.TabIndex = 30
        Me.txtGaityuKotinA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGaityuKotinA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGaityuKotinA.Value = Nothing
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine106.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine106.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine106.Location = New System.Drawing.Point(217, 493)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine106.TabIndex = 1095
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine100.LineType = Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine100.Location = New System.Drawing.Point(544, 424)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine100.TabIndex = 1094
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine101.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine101.Location = New System.Drawing.Point(543, 421)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine101.TabIndex = 1093
        Me.JalnorexLine101.TabStop = False
        '
        'txtGenkasyokyakuhiB
        '
        Me.txtGenkasyokyakuhiB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenkasyokyakuhiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenkasyokyakuhiB.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtGenkasyokyakuhiB.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenkasyokyakuhiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGenkasyokyakuhiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkasyokyakuhiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenkasyokyakuhiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGenkasyokyakuhiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtGenkasyokyakuhiB.Location = New System.Drawing.Point(382, 423)
        Me.txtGenkasyokyakuhiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGenkasyokyakuhiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGenkasyokyakuhiB.Name = "txtGenkasyokyakuhiB"
        Me.txtGenkasyokyakuhiB.ReadOnly = True
        Me.txtGenkasyokyakuhiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGenkasyokyakuhiB.Size = New System.Drawing.Size(160, 21)
        Me.txtGenkasyokyakuhiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkasyokyakuhiB.TabIndex = 25
        Me.txtGenkasyokyakuhiB.TabStop = False
        Me.txtGenkasyokyakuhiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGenkasyokyakuhiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGenkasyokyakuhiB.Value = Nothing
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine102.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine102.Location = New System.Drawing.Point(380, 421)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine102.TabIndex = 1091
        Me.JalnorexLine102.TabStop = False
        '
        'txtGenkasyokyakuhiA
        '
        Me.txtGenkasyokyakuhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenkasyokyakuhiA.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtGenkasyokyakuhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGenkasyokyakuhiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkasyokyakuhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenkasyokyakuhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGenkasyokyakuhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtGenkasyokyakuhiA.Location = New System.Drawing.Point(219, 423)
        Me.txtGenkasyokyakuhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtGenkasyokyakuhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtGenkasyokyakuhiA.Name = "txtGenkasyokyakuhiA"
        Me.txtGenkasyokyakuhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGenkasyokyakuhiA.Size = New System.Drawing.Size(160, 21)
        Me.txtGenkasyokyakuhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkasyokyakuhiA.TabIndex = 24
        Me.txtGenkasyokyakuhiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtGenkasyokyakuhiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGenkasyokyakuhiA.Value = Nothing
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine103.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine103.Location = New System.Drawing.Point(217, 421)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine103.TabIndex = 1089
        Me.JalnorexLine103.TabStop = False
        '
        'txtFukuriKoseihiB
        '
        Me.txtFukuriKoseihiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukuriKoseihiB.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtFukuriKoseihiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFukuriKoseihiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukuriKoseihiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukuriKoseihiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFukuriKoseihiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFukuriKoseihiB.Location = New System.Drawing.Point(382, 447)
        Me.txtFukuriKoseihiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFukuriKoseihiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFukuriKoseihiB.Name = "txtFukuriKoseihiB"
        Me.txtFukuriKoseihiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFukuriKoseihiB.Size = New System.Drawing.Size(160, 21)
        Me.txtFukuriKoseihiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukuriKoseihiB.TabIndex = 27
        Me.txtFukuriKoseihiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFukuriKoseihiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukuriKoseihiB.Value = Nothing
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine97.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine97.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine97.Location = New System.Drawing.Point(380, 445)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine97.TabIndex = 1085
        Me.JalnorexLine97.TabStop = False
        '
        'txtFukuriKoseihiA
        '
        Me.txtFukuriKoseihiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukuriKoseihiA.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtFukuriKoseihiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFukuriKoseihiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukuriKoseihiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukuriKoseihiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFukuriKoseihiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFukuriKoseihiA.Location = New System.Drawing.Point(219, 447)
        Me.txtFukuriKoseihiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFukuriKoseihiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFukuriKoseihiA.Name = "txtFukuriKoseihiA"
        Me.txtFukuriKoseihiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFukuriKoseihiA.Size = New System.Drawing.Size(160, 21)
        Me.txtFukuriKoseihiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukuriKoseihiA.TabIndex = 26
        Me.txtFukuriKoseihiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFukuriKoseihiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukuriKoseihiA.Value = Nothing
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine96.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine96.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine96.Location = New System.Drawing.Point(217, 445)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine96.TabIndex = 1083
        Me.JalnorexLine96.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine92.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine92.LineType = Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine92.Location = New System.Drawing.Point(381, 400)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine92.TabIndex = 1082
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine93.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine93.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine93.Location = New System.Drawing.Point(380, 397)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine93.TabIndex = 1081
        Me.JalnorexLine93.TabStop = False
        '
        'txtFukuriKoseihiC
        '
        Me.txtFukuriKoseihiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukuriKoseihiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukuriKoseihiC.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtFukuriKoseihiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukuriKoseihiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFukuriKoseihiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukuriKoseihiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukuriKoseihiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFukuriKoseihiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFukuriKoseihiC.Location = New System.Drawing.Point(545, 447)
        Me.txtFukuriKoseihiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFukuriKoseihiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFukuriKoseihiC.Name = "txtFukuriKoseihiC"
        Me.txtFukuriKoseihiC.ReadOnly = True
        Me.txtFukuriKoseihiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFukuriKoseihiC.Size = New System.Drawing.Size(160, 21)
        Me.txtFukuriKoseihiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukuriKoseihiC.TabIndex = 1080
        Me.txtFukuriKoseihiC.TabStop = False
        Me.txtFukuriKoseihiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFukuriKoseihiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukuriKoseihiC.Value = Nothing
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine94.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine94.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine94.Location = New System.Drawing.Point(543, 445)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine94.TabIndex = 1079
        Me.JalnorexLine94.TabStop = False
        '
        'txtKyuryoTinginA
        '
        Me.txtKyuryoTinginA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuryoTinginA.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtKyuryoTinginA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuryoTinginA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKyuryoTinginA.Location = New System.Drawing.Point(219, 471)
        Me.txtKyuryoTinginA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKyuryoTinginA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKyuryoTinginA.Name = "txtKyuryoTinginA"
        Me.txtKyuryoTinginA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKyuryoTinginA.Size = New System.Drawing.Size(160, 21)
        Me.txtKyuryoTinginA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginA.TabIndex = 28
        Me.txtKyuryoTinginA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuryoTinginA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuryoTinginA.Value = Nothing
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine95.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine95.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine95.Location = New System.Drawing.Point(217, 469)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine95.TabIndex = 1077
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine88.LineType = Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine88.Location = New System.Drawing.Point(381, 376)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine88.TabIndex = 1076
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine89.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine89.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine89.Location = New System.Drawing.Point(380, 373)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine89.TabIndex = 1075
        Me.JalnorexLine89.TabStop = False
        '
        'txtSyomohinhiC
        '
        Me.txtSyomohinhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSyomohinhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyomohinhiC.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtSyomohinhiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSyomohinhiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyomohinhiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSyomohinhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyomohinhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyomohinhiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSyomohinhiC.Location = New System.Drawing.Point(545, 399)
        Me.txtSyomohinhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSyomohinhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSyomohinhiC.Name = "txtSyomohinhiC"
        Me.txtSyomohinhiC.ReadOnly = True
        Me.txtSyomohinhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSyomohinhiC.Size = New System.Drawing.Size(160, 21)
        Me.txtSyomohinhiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSyomohinhiC.TabIndex = 1074
        Me.txtSyomohinhiC.TabStop = False
        Me.txtSyomohinhiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSyomohinhiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSyomohinhiC.Value = Nothing
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine90.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine90.LineType = Framework.UI.JalnorexLine.LineTypes.LB
        Me.JalnorexLine90.Location = New System.Drawing.Point(543, 397)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine90.TabIndex = 1073
        Me.JalnorexLine90.TabStop = False
        '
        'txtSyomohinhiA
        '
        Me.txtSyomohinhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyomohinhiA.ClearAction = GrapeCity.Win.Input.ClearAction.Value0
        Me.txtSyomohinhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyomohinhiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSyomohinhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyomohinhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyomohinhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSyomohinhiA.Location = New System.Drawing.Point(219, 399)
        Me.txtSyomohinhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSyomohinhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSyomohinhiA.Name = "txtSyomohinhiA"
        Me.txtSyomohinhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    End Sub

End Class
