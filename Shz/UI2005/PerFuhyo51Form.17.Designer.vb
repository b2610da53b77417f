Partial Class frmShz10PerFuhyo51
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '  メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblInput2KbnDUnit1
        '
        Me.lblInput2KbnDUnit1.Location = New System.Drawing.Point(485, 45)
        Me.lblInput2KbnDUnit1.Name = "lblInput2KbnDUnit1"
        Me.lblInput2KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnDUnit1.TabIndex = 1779
        Me.lblInput2KbnDUnit1.Text = "円"
        '
        'lblInput2KbnEUnit1
        '
        Me.lblInput2KbnEUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnEUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnEUnit1.Location = New System.Drawing.Point(647, 45)
        Me.lblInput2KbnEUnit1.Name = "lblInput2KbnEUnit1"
        Me.lblInput2KbnEUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnEUnit1.TabIndex = 1778
        Me.lblInput2KbnEUnit1.Text = "円"
        '
        'lblInput2KbnFUnit1
        '
        Me.lblInput2KbnFUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnFUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnFUnit1.Location = New System.Drawing.Point(807, 45)
        Me.lblInput2KbnFUnit1.Name = "lblInput2KbnFUnit1"
        Me.lblInput2KbnFUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnFUnit1.TabIndex = 1777
        Me.lblInput2KbnFUnit1.Text = "円"
        '
        'txtFhyo5_1Shiireritsu
        '
        Me.txtFhyo5_1Shiireritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Shiireritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Shiireritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Shiireritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Shiireritsu.Location = New System.Drawing.Point(115, 54)
        Me.txtFhyo5_1Shiireritsu.MaxLength = 4
        Me.txtFhyo5_1Shiireritsu.Name = "txtFhyo5_1Shiireritsu"
        Me.txtFhyo5_1Shiireritsu.ReadOnly = True
        Me.txtFhyo5_1Shiireritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ForwardSelectNextFix, GrapeCity.Win.Input.KeyActions.BackwardSelectNextFix})
        Me.txtFhyo5_1Shiireritsu.Size = New System.Drawing.Size(36, 20)
        Me.txtFhyo5_1Shiireritsu.TabIndex = 24
        Me.txtFhyo5_1Shiireritsu.TabStop = False
        Me.txtFhyo5_1Shiireritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblFhyo5_1Kingaku5
        '
        Me.lblFhyo5_1Kingaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku5.Location = New System.Drawing.Point(2, 58)
        Me.lblFhyo5_1Kingaku5.Name = "lblFhyo5_1Kingaku5"
        Me.lblFhyo5_1Kingaku5.Size = New System.Drawing.Size(110, 16)
        Me.lblFhyo5_1Kingaku5.TabIndex = 10
        Me.lblFhyo5_1Kingaku5.Text = "④Ｘみなし仕入率"
        '
        'txtFhyo5_1Kingaku5E
        '
        Me.txtFhyo5_1Kingaku5E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku5E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku5E.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtFhyo5_1Kingaku5E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku5E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku5E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku5E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku5E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku5E.Location = New System.Drawing.Point(503, 56)
        Me.txtFhyo5_1Kingaku5E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku5E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku5E.Name = "txtFhyo5_1Kingaku5E"
        Me.txtFhyo5_1Kingaku5E.ReadOnly = True
        Me.txtFhyo5_1Kingaku5E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ForwardSelectNextFix, GrapeCity.Win.Input.KeyActions.BackwardSelectNextFix})
        Me.txtFhyo5_1Kingaku5E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku5E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku5E.TabIndex = 27
        Me.txtFhyo5_1Kingaku5E.TabStop = False
        Me.txtFhyo5_1Kingaku5E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku5E.Value = Nothing
        '
        'txtFhyo5_1Kingaku5D
        '
        Me.txtFhyo5_1Kingaku5D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku5D.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtFhyo5_1Kingaku5D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku5D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku5D.Location = New System.Drawing.Point(342, 56)
        Me.txtFhyo5_1Kingaku5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku5D.Name = "txtFhyo5_1Kingaku5D"
        Me.txtFhyo5_1Kingaku5D.ReadOnly = True
        Me.txtFhyo5_1Kingaku5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ForwardSelectNextFix, GrapeCity.Win.Input.KeyActions.BackwardSelectNextFix})
        Me.txtFhyo5_1Kingaku5D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku5D.TabIndex = 26
        Me.txtFhyo5_1Kingaku5D.TabStop = False
        Me.txtFhyo5_1Kingaku5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku5D.Value = Nothing
        '
        'txtFhyo5_1Kingaku5X
        '
        Me.txtFhyo5_1Kingaku5X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku5X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku5X.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtFhyo5_1Kingaku5X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku5X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku5X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku5X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku5X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku5X.Location = New System.Drawing.Point(181, 56)
        Me.txtFhyo5_1Kingaku5X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku5X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku5X.Name = "txtFhyo5_1Kingaku5X"
        Me.txtFhyo5_1Kingaku5X.ReadOnly = True
        Me.txtFhyo5_1Kingaku5X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ForwardSelectNextFix, GrapeCity.Win.Input.KeyActions.BackwardSelectNextFix})
        Me.txtFhyo5_1Kingaku5X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku5X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku5X.TabIndex = 25
        Me.txtFhyo5_1Kingaku5X.TabStop = False
        Me.txtFhyo5_1Kingaku5X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku5X.Value = Nothing
        '
        'txtFhyo5_1Kingaku5F
        '
        Me.txtFhyo5_1Kingaku5F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku5F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku5F.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtFhyo5_1Kingaku5F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku5F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku5F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku5F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku5F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku5F.Location = New System.Drawing.Point(664, 56)
        Me.txtFhyo5_1Kingaku5F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku5F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku5F.Name = "txtFhyo5_1Kingaku5F"
        Me.txtFhyo5_1Kingaku5F.ReadOnly = True
        Me.txtFhyo5_1Kingaku5F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ForwardSelectNextFix, GrapeCity.Win.Input.KeyActions.BackwardSelectNextFix})
        Me.txtFhyo5_1Kingaku5F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku5F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku5F.TabIndex = 28
        Me.txtFhyo5_1Kingaku5F.TabStop = False
        Me.txtFhyo5_1Kingaku5F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_1Kingaku5F.Value = Nothing
        '
        'lblFhyo5_1Kingaku5No
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku5No.Appearance = Appearance30
        Me.lblFhyo5_1Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku5No.Location = New System.Drawing.Point(158, 43)
        Me.lblFhyo5_1Kingaku5No.Name = "lblFhyo5_1Kingaku5No"
        Me.lblFhyo5_1Kingaku5No.Size = New System.Drawing.Size(20, 39)
        Me.lblFhyo5_1Kingaku5No.TabIndex = 12
        Me.lblFhyo5_1Kingaku5No.Text = "⑤"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleVertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine16.TabIndex = 65
        Me.JalnorexLine16.TabStop = False
        '
        'lblInput2KbnF2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblInput2KbnF2.Appearance = Appearance31
        Me.lblInput2KbnF2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnF2.Location = New System.Drawing.Point(662, 22)
        Me.lblInput2KbnF2.Name = "lblInput2KbnF2"
        Me.lblInput2KbnF2.Size = New System.Drawing.Size(159, 20)
        Me.lblInput2KbnF2.TabIndex = 8
        Me.lblInput2KbnF2.Text = "（Ｘ＋Ｄ＋Ｅ）"
        '
        'lblInput2KbnF1
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnF1.Appearance = Appearance32
        Me.lblInput2KbnF1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnF1.Location = New System.Drawing.Point(662, 2)
        Me.lblInput2KbnF1.Name = "lblInput2KbnF1"
        Me.lblInput2KbnF1.Size = New System.Drawing.Size(159, 20)
        Me.lblInput2KbnF1.TabIndex = 7
        Me.lblInput2KbnF1.Text = "合計 Ｆ"
        '
        'lblInput2KbnE2
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblInput2KbnE2.Appearance = Appearance33
        Me.lblInput2KbnE2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnE2.Location = New System.Drawing.Point(501, 22)
        Me.lblInput2KbnE2.Name = "lblInput2KbnE2"
        Me.lblInput2KbnE2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnE2.TabIndex = 6
        Me.lblInput2KbnE2.Text = "Ｅ"
        '
        'lblInput2KbnE1
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnE1.Appearance = Appearance34
        Me.lblInput2KbnE1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnE1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput2KbnE1.Name = "lblInput2KbnE1"
        Me.lblInput2KbnE1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnE1.TabIndex = 5
        Me.lblInput2KbnE1.Text = "税率7.8％適用分"
        '
        'lblInput2KbnD2
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblInput2KbnD2.Appearance = Appearance35
        Me.lblInput2KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnD2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput2KbnD2.Name = "lblInput2KbnD2"
        Me.lblInput2KbnD2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnD2.TabIndex = 4
        Me.lblInput2KbnD2.Text = "Ｄ"
        '
        'lblInput2KbnD1
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnD1.Appearance = Appearance36
        Me.lblInput2KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnD1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput2KbnD1.Name = "lblInput2KbnD1"
        Me.lblInput2KbnD1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnD1.TabIndex = 3
        Me.lblInput2KbnD1.Text = "税率6.24％適用分"
        '
        'lblInput2KbnX2
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblInput2KbnX2.Appearance = Appearance37
        Me.lblInput2KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnX2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput2KbnX2.Name = "lblInput2KbnX2"
        Me.lblInput2KbnX2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnX2.TabIndex = 2
        Me.lblInput2KbnX2.Text = "Ｘ"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleVertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine18.TabIndex = 55
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleVertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine19.TabIndex = 54
        Me.JalnorexLine19.TabStop = False
        '
        'lblInput2KbnX1
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnX1.Appearance = Appearance38
        Me.lblInput2KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnX1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput2KbnX1.Name = "lblInput2KbnX1"
        Me.lblInput2KbnX1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnX1.TabIndex = 1
        Me.lblInput2KbnX1.Text = "旧税率分小計"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleVertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine20.TabIndex = 53
        Me.JalnorexLine20.TabStop = False
        '
        'lblInput2Komoku
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblInput2Komoku.Appearance = Appearance39
        Me.lblInput2Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Komoku.JustifyFull = True
        Me.lblInput2Komoku.JustifyPaddingLeft = 20
        Me.lblInput2Komoku.JustifyPaddingRight = 20
        Me.lblInput2Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput2Komoku.Name = "lblInput2Komoku"
        Me.lblInput2Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput2Komoku.TabIndex = 0
        Me.lblInput2Komoku.Text = "項目"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleVertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine21.TabIndex = 51
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine22.TabIndex = 9
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleVertical
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(2, 80)
        Me.JalnorexLine23.TabIndex = 3
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 82)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine24.TabIndex = 17
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine25.TabIndex = 1
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleVertical
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(2, 84)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'lblInput2Title
        '
        Me.lblInput2Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput2Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Title.Location = New System.Drawing.Point(2, 417)
        Me.lblInput2Title.Name = "lblInput2Title"
        Me.lblInput2Title.Size = New System.Drawing.Size(696, 16)
        Me.lblInput2Title.TabIndex = 3
        Me.lblInput2Title.Text = "Ⅱ １種類の事業の専業者の場合の控除対象仕入税額"
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_1Kingaku1_1E)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_1Kingaku1_1D)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_1Kingaku1_1x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_1Kingaku1_1x3)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_1Kingaku1_1x1)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku3X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku2X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku1X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_1Kingaku1X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_1Kingaku1_1X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_1Kingaku1_1F)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine116)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_1Kingaku1x2)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_1Kingaku1E)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_1Kingaku1D)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku1E)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku1D)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_1Kingaku1F)
        Me.pnlInput1.Controls.Add(Me.lblDescription2)
        Me.pnlInput1.Controls.Add(Me.lblDescription1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_1Kingaku1x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine108)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine107)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnFUnit1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnEUnit1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnDUnit1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnXUnit1)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku4E)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku4D)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku4X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku3E)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku2D)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku2E)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku3D)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku4x1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku4x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku1x2)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku4F)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku3F)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku2F)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_1Kingaku1F)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku4No)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku3No)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku3x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku3x1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku2No)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku2x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku1x1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku1No)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine11)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine10)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnF2)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnF1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnE2)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnE1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnD2)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnD1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnX2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnX1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine7)
        Me.pnlInput1.Controls.Add(Me.lblInput1Komoku)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine5)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine6)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku2x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_1Kingaku4x3)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 24)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(823, 371)
        Me.pnlInput1.TabIndex = 2
        '
        'txtFhyo4_1Kingaku1_1E
        '
        Me.txtFhyo4_1Kingaku1_1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku1_1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_1Kingaku1_1E.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtFhyo4_1Kingaku1_1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1_1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1_1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_1Kingaku1_1E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1_1E.Location = New System.Drawing.Point(503, 105)
        Me.txtFhyo4_1Kingaku1_1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1_1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    End Sub
End Class
