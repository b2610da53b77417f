Partial Class frmShzVR030Fuhyo53
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_3Kingaku14A
        '
        Me.txtFhyo5_3Kingaku14A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku14A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku14A.Location = New System.Drawing.Point(209, 92)
        Me.txtFhyo5_3Kingaku14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku14A.Name = "txtFhyo5_3Kingaku14A"
        Me.txtFhyo5_3Kingaku14A.ReadOnly = True
        Me.txtFhyo5_3Kingaku14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo5_3Kingaku14A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku14A.TabIndex = 68
        Me.txtFhyo5_3Kingaku14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku14A.Value = Nothing
        '
        'lblFhyo5_3Kingaku18x1
        '
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku18x1.Appearance = Appearance161
        Me.lblFhyo5_3Kingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku18x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku18x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku18x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku18x1.Location = New System.Drawing.Point(25, 248)
        Me.lblFhyo5_3Kingaku18x1.Name = "lblFhyo5_3Kingaku18x1"
        Me.lblFhyo5_3Kingaku18x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku18x1.TabIndex = 43
        Me.lblFhyo5_3Kingaku18x1.Text = "第五種事業"
        '
        'lblFhyo5_3Kingaku18x2
        '
        Appearance162.TextHAlignAsString = "Center"
        Appearance162.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku18x2.Appearance = Appearance162
        Me.lblFhyo5_3Kingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku18x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku18x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku18x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku18x2.Location = New System.Drawing.Point(25, 266)
        Me.lblFhyo5_3Kingaku18x2.Name = "lblFhyo5_3Kingaku18x2"
        Me.lblFhyo5_3Kingaku18x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku18x2.TabIndex = 44
        Me.lblFhyo5_3Kingaku18x2.Text = "（サービス業等）"
        '
        'lblFhyo5_3Kingaku18No
        '
        Appearance163.TextHAlignAsString = "Center"
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku18No.Appearance = Appearance163
        Me.lblFhyo5_3Kingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku18No.Location = New System.Drawing.Point(158, 248)
        Me.lblFhyo5_3Kingaku18No.Name = "lblFhyo5_3Kingaku18No"
        Me.lblFhyo5_3Kingaku18No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku18No.TabIndex = 45
        Me.lblFhyo5_3Kingaku18No.Text = "⑱"
        '
        'lblFhyo5_3Kingaku17x1
        '
        Appearance164.TextHAlignAsString = "Center"
        Appearance164.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku17x1.Appearance = Appearance164
        Me.lblFhyo5_3Kingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku17x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku17x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku17x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku17x1.Location = New System.Drawing.Point(25, 208)
        Me.lblFhyo5_3Kingaku17x1.Name = "lblFhyo5_3Kingaku17x1"
        Me.lblFhyo5_3Kingaku17x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku17x1.TabIndex = 36
        Me.lblFhyo5_3Kingaku17x1.Text = "第四種事業"
        '
        'lblFhyo5_3Kingaku17x2
        '
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku17x2.Appearance = Appearance165
        Me.lblFhyo5_3Kingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku17x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku17x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku17x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku17x2.Location = New System.Drawing.Point(25, 227)
        Me.lblFhyo5_3Kingaku17x2.Name = "lblFhyo5_3Kingaku17x2"
        Me.lblFhyo5_3Kingaku17x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku17x2.TabIndex = 37
        Me.lblFhyo5_3Kingaku17x2.Text = "（その他）"
        '
        'lblFhyo5_3Kingaku17No
        '
        Appearance166.TextHAlignAsString = "Center"
        Appearance166.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku17No.Appearance = Appearance166
        Me.lblFhyo5_3Kingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku17No.Location = New System.Drawing.Point(158, 207)
        Me.lblFhyo5_3Kingaku17No.Name = "lblFhyo5_3Kingaku17No"
        Me.lblFhyo5_3Kingaku17No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku17No.TabIndex = 38
        Me.lblFhyo5_3Kingaku17No.Text = "⑰"
        '
        'txtFhyo5_3Kingaku18C
        '
        Me.txtFhyo5_3Kingaku18C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku18C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku18C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku18C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku18C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku18C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku18C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku18C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku18C.Location = New System.Drawing.Point(637, 256)
        Me.txtFhyo5_3Kingaku18C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku18C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku18C.Name = "txtFhyo5_3Kingaku18C"
        Me.txtFhyo5_3Kingaku18C.ReadOnly = True
        Me.txtFhyo5_3Kingaku18C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo5_3Kingaku18C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku18C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku18C.TabIndex = 86
        Me.txtFhyo5_3Kingaku18C.TabStop = False
        Me.txtFhyo5_3Kingaku18C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku18C.Value = Nothing
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(24, 247)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine42.TabIndex = 100
        Me.JalnorexLine42.TabStop = False
        '
        'txtFhyo5_3Kingaku17C
        '
        Me.txtFhyo5_3Kingaku17C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku17C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku17C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku17C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku17C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku17C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku17C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku17C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku17C.Location = New System.Drawing.Point(637, 215)
        Me.txtFhyo5_3Kingaku17C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku17C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku17C.Name = "txtFhyo5_3Kingaku17C"
        Me.txtFhyo5_3Kingaku17C.ReadOnly = True
        Me.txtFhyo5_3Kingaku17C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo5_3Kingaku17C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku17C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku17C.TabIndex = 82
        Me.txtFhyo5_3Kingaku17C.TabStop = False
        Me.txtFhyo5_3Kingaku17C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku17C.Value = Nothing
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(25, 206)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine43.TabIndex = 96
        Me.JalnorexLine43.TabStop = False
        '
        'lblFhyo5_3Kingaku16x1
        '
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku16x1.Appearance = Appearance167
        Me.lblFhyo5_3Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku16x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku16x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku16x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku16x1.Location = New System.Drawing.Point(25, 168)
        Me.lblFhyo5_3Kingaku16x1.Name = "lblFhyo5_3Kingaku16x1"
        Me.lblFhyo5_3Kingaku16x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku16x1.TabIndex = 29
        Me.lblFhyo5_3Kingaku16x1.Text = "第三種事業"
        '
        'lblFhyo5_3Kingaku16x2
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku16x2.Appearance = Appearance168
        Me.lblFhyo5_3Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku16x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku16x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku16x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku16x2.Location = New System.Drawing.Point(25, 186)
        Me.lblFhyo5_3Kingaku16x2.Name = "lblFhyo5_3Kingaku16x2"
        Me.lblFhyo5_3Kingaku16x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku16x2.TabIndex = 30
        Me.lblFhyo5_3Kingaku16x2.Text = "（製造業等）"
        '
        'txtFhyo5_3Kingaku16C
        '
        Me.txtFhyo5_3Kingaku16C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku16C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku16C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku16C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku16C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku16C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku16C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku16C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku16C.Location = New System.Drawing.Point(637, 174)
        Me.txtFhyo5_3Kingaku16C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku16C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku16C.Name = "txtFhyo5_3Kingaku16C"
        Me.txtFhyo5_3Kingaku16C.ReadOnly = True
        Me.txtFhyo5_3Kingaku16C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo5_3Kingaku16C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku16C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku16C.TabIndex = 78
        Me.txtFhyo5_3Kingaku16C.TabStop = False
        Me.txtFhyo5_3Kingaku16C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku16C.Value = Nothing
        '
        'txtFhyo5_3Kingaku15C
        '
        Me.txtFhyo5_3Kingaku15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku15C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku15C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku15C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku15C.Location = New System.Drawing.Point(637, 133)
        Me.txtFhyo5_3Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku15C.Name = "txtFhyo5_3Kingaku15C"
        Me.txtFhyo5_3Kingaku15C.ReadOnly = True
        Me.txtFhyo5_3Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo5_3Kingaku15C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku15C.TabIndex = 74
        Me.txtFhyo5_3Kingaku15C.TabStop = False
        Me.txtFhyo5_3Kingaku15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku15C.Value = Nothing
        '
        'txtFhyo5_3Kingaku14C
        '
        Me.txtFhyo5_3Kingaku14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku14C.Location = New System.Drawing.Point(637, 92)
        Me.txtFhyo5_3Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku14C.Name = "txtFhyo5_3Kingaku14C"
        Me.txtFhyo5_3Kingaku14C.ReadOnly = True
        Me.txtFhyo5_3Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo5_3Kingaku14C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku14C.TabIndex = 70
        Me.txtFhyo5_3Kingaku14C.TabStop = False
        Me.txtFhyo5_3Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku14C.Value = Nothing
        '
        'txtFhyo5_3Kingaku13C
        '
        Me.txtFhyo5_3Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_3Kingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku13C.Location = New System.Drawing.Point(637, 51)
        Me.txtFhyo5_3Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku13C.Name = "txtFhyo5_3Kingaku13C"
        Me.txtFhyo5_3Kingaku13C.ReadOnly = True
        Me.txtFhyo5_3Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtFhyo5_3Kingaku13C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku13C.TabIndex = 66
        Me.txtFhyo5_3Kingaku13C.TabStop = False
        Me.txtFhyo5_3Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku13C.Value = Nothing
        '
        'lblFhyo5_3Kingaku16No
        '
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku16No.Appearance = Appearance169
        Me.lblFhyo5_3Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku16No.Location = New System.Drawing.Point(158, 166)
        Me.lblFhyo5_3Kingaku16No.Name = "lblFhyo5_3Kingaku16No"
        Me.lblFhyo5_3Kingaku16No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku16No.TabIndex = 31
        Me.lblFhyo5_3Kingaku16No.Text = "⑯"
        '
        'lblFhyo5_3Kingaku15No
        '
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku15No.Appearance = Appearance170
        Me.lblFhyo5_3Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku15No.Location = New System.Drawing.Point(158, 125)
        Me.lblFhyo5_3Kingaku15No.Name = "lblFhyo5_3Kingaku15No"
        Me.lblFhyo5_3Kingaku15No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku15No.TabIndex = 24
        Me.lblFhyo5_3Kingaku15No.Text = "⑮"
        '
        'lblFhyo5_3Kingaku15x2
        '
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Top"
        Me.lblFhyo5_3Kingaku15x2.Appearance = Appearance171
        Me.lblFhyo5_3Kingaku15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku15x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku15x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku15x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku15x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku15x2.Location = New System.Drawing.Point(25, 145)
        Me.lblFhyo5_3Kingaku15x2.Name = "lblFhyo5_3Kingaku15x2"
        Me.lblFhyo5_3Kingaku15x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku15x2.TabIndex = 23
        Me.lblFhyo5_3Kingaku15x2.Text = "（小売業等）"
        '
        'lblFhyo5_3Kingaku15x1
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Bottom"
        Me.lblFhyo5_3Kingaku15x1.Appearance = Appearance172
        Me.lblFhyo5_3Kingaku15x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku15x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku15x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku15x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku15x1.Location = New System.Drawing.Point(25, 125)
        Me.lblFhyo5_3Kingaku15x1.Name = "lblFhyo5_3Kingaku15x1"
        Me.lblFhyo5_3Kingaku15x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku15x1.TabIndex = 22
        Me.lblFhyo5_3Kingaku15x1.Text = "第二種事業"
        '
        'lblFhyo5_3Kingaku14No
        '
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku14No.Appearance = Appearance173
        Me.lblFhyo5_3Kingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku14No.Location = New System.Drawing.Point(158, 84)
        Me.lblFhyo5_3Kingaku14No.Name = "lblFhyo5_3Kingaku14No"
        Me.lblFhyo5_3Kingaku14No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku14No.TabIndex = 17
        Me.lblFhyo5_3Kingaku14No.Text = "⑭"
        '
        'lblFhyo5_3Kingaku14x1
        '
        Appearance174.TextHAlignAsString = "Center"
        Appearance174.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku14x1.Appearance = Appearance174
        Me.lblFhyo5_3Kingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku14x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku14x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku14x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku14x1.Location = New System.Drawing.Point(25, 85)
        Me.lblFhyo5_3Kingaku14x1.Name = "lblFhyo5_3Kingaku14x1"
        Me.lblFhyo5_3Kingaku14x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku14x1.TabIndex = 15
        Me.lblFhyo5_3Kingaku14x1.Text = "第一種事業"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(24, 165)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine44.TabIndex = 68
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(24, 124)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine45.TabIndex = 67
        Me.JalnorexLine45.TabStop = False
        '
        'lblFhyo5_3Kingaku13
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku13.Appearance = Appearance175
        Me.lblFhyo5_3Kingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku13.JustifyFull = True
        Me.lblFhyo5_3Kingaku13.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku13.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku13.Location = New System.Drawing.Point(2, 43)
        Me.lblFhyo5_3Kingaku13.Name = "lblFhyo5_3Kingaku13"
        Me.lblFhyo5_3Kingaku13.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo5_3Kingaku13.TabIndex = 9
        Me.lblFhyo5_3Kingaku13.Text = "事業区分別の合計額"
        '
        'lblFhyo5_3Kingaku13No
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku13No.Appearance = Appearance176
        Me.lblFhyo5_3Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku13No.Location = New System.Drawing.Point(158, 43)
        Me.lblFhyo5_3Kingaku13No.Name = "lblFhyo5_3Kingaku13No"
        Me.lblFhyo5_3Kingaku13No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku13No.TabIndex = 10
        Me.lblFhyo5_3Kingaku13No.Text = "⑬"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 287)
        Me.JalnorexLine46.TabIndex = 65
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine47.Location = New System.Drawing.Point(24, 83)
        Me.JalnorexLine47.Name = "JalnorexLine47"
    End Sub


End Class
