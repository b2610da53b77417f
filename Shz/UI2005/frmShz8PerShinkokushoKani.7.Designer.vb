Partial Public Class frmShz8PerShinkokushoKani
       Inherits frmShz8PerTreePageBase

       'メモ:  以下のプロシージャは、Windows フォーム デザイナで必要です。
       'Windows フォーム デザイナを使用して変更できます。  
       'コード エディタを使って変更しないでください。
       <System.Diagnostics.DebuggerStepThrough()> _
       Private Sub InitializeComponentPart5()
           Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
           '
           'txtKazeiHyojun63PKingaku
           '
           Me.txtKazeiHyojun63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.txtKazeiHyojun63PKingaku.Size = New System.Drawing.Size(109, 21)
           Me.txtKazeiHyojun63PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtKazeiHyojun63PKingaku.TabIndex = 27
           Me.txtKazeiHyojun63PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.txtKazeiHyojun63PKingaku.Value = Nothing
           '
           'txtShohizei4PKingaku
           '
           Me.txtShohizei4PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
           Me.txtShohizei4PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
           Me.txtShohizei4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayNull
           Me.txtShohizei4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
           Me.txtShohizei4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtShohizei4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.txtShohizei4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
           Me.txtShohizei4PKingaku.Location = New System.Drawing.Point(208, 407)
           Me.txtShohizei4PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
           Me.txtShohizei4PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
           Me.txtShohizei4PKingaku.Name = "txtShohizei4PKingaku"
           Me.txtShohizei4PKingaku.ReadOnly = True
           Me.txtShohizei4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.txtShohizei4PKingaku.Size = New System.Drawing.Size(138, 21)
           Me.txtShohizei4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtShohizei4PKingaku.TabIndex = 26
           Me.txtShohizei4PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.txtShohizei4PKingaku.Value = Nothing
           '
           'txtShohizei63PKingaku
           '
           Me.txtShohizei63PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
           Me.txtShohizei63PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
           Me.txtShohizei63PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayNull
           Me.txtShohizei63PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
           Me.txtShohizei63PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtShohizei63PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.txtShohizei63PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
           Me.txtShohizei63PKingaku.Location = New System.Drawing.Point(208, 434)
           Me.txtShohizei63PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
           Me.txtShohizei63PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
           Me.txtShohizei63PKingaku.Name = "txtShohizei63PKingaku"
           Me.txtShohizei63PKingaku.ReadOnly = True
           Me.txtShohizei63PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.txtShohizei63PKingaku.Size = New System.Drawing.Size(138, 21)
           Me.txtShohizei63PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtShohizei63PKingaku.TabIndex = 28
           Me.txtShohizei63PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.txtShohizei63PKingaku.Value = Nothing
           '
           'txtKazeiHyojun4PKingaku
           '
           Me.txtKazeiHyojun4PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
           Me.txtKazeiHyojun4PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
           Me.txtKazeiHyojun4PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayNull
           Me.txtKazeiHyojun4PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
           Me.txtKazeiHyojun4PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtKazeiHyojun4PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.txtKazeiHyojun4PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
           Me.txtKazeiHyojun4PKingaku.Location = New System.Drawing.Point(92, 407)
           Me.txtKazeiHyojun4PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
           Me.txtKazeiHyojun4PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
           Me.txtKazeiHyojun4PKingaku.Name = "txtKazeiHyojun4PKingaku"
           Me.txtKazeiHyojun4PKingaku.ReadOnly = True
           Me.txtKazeiHyojun4PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.txtKazeiHyojun4PKingaku.Size = New System.Drawing.Size(109, 21)
           Me.txtKazeiHyojun4PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtKazeiHyojun4PKingaku.TabIndex = 25
           Me.txtKazeiHyojun4PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.txtKazeiHyojun4PKingaku.Value = Nothing
           '
           'JalnorexLine75
           '
           Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.JalnorexLine75.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
           Me.JalnorexLine75.Location = New System.Drawing.Point(204, 431)
           Me.JalnorexLine75.Name = "JalnorexLine75"
           Me.JalnorexLine75.Size = New System.Drawing.Size(146, 28)
           Me.JalnorexLine75.TabIndex = 1477
           Me.JalnorexLine75.TabStop = False
           '
           'JalnorexLine76
           '
           Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.JalnorexLine76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
           Me.JalnorexLine76.Location = New System.Drawing.Point(88, 431)
           Me.JalnorexLine76.Name = "JalnorexLine76"
           Me.JalnorexLine76.Size = New System.Drawing.Size(117, 28)
           Me.JalnorexLine76.TabIndex = 1476
           Me.JalnorexLine76.TabStop = False
           '
           'JalnorexLine73
           '
           Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.JalnorexLine73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
           Me.JalnorexLine73.Location = New System.Drawing.Point(204, 404)
           Me.JalnorexLine73.Name = "JalnorexLine73"
           Me.JalnorexLine73.Size = New System.Drawing.Size(146, 28)
           Me.JalnorexLine73.TabIndex = 1475
           Me.JalnorexLine73.TabStop = False
           '
           'JalnorexLine74
           '
           Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.JalnorexLine74.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
           Me.JalnorexLine74.Location = New System.Drawing.Point(88, 404)
           Me.JalnorexLine74.Name = "JalnorexLine74"
           Me.JalnorexLine74.Size = New System.Drawing.Size(117, 28)
           Me.JalnorexLine74.TabIndex = 1474
           Me.JalnorexLine74.TabStop = False
           '
           'txtShohizei3PKingaku
           '
           Me.txtShohizei3PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
           Me.txtShohizei3PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
           Me.txtShohizei3PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayNull
           Me.txtShohizei3PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
           Me.txtShohizei3PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtShohizei3PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.txtShohizei3PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
           Me.txtShohizei3PKingaku.Location = New System.Drawing.Point(208, 380)
           Me.txtShohizei3PKingaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
           Me.txtShohizei3PKingaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
           Me.txtShohizei3PKingaku.Name = "txtShohizei3PKingaku"
           Me.txtShohizei3PKingaku.ReadOnly = True
           Me.txtShohizei3PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.txtShohizei3PKingaku.Size = New System.Drawing.Size(138, 21)
           Me.txtShohizei3PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtShohizei3PKingaku.TabIndex = 24
           Me.txtShohizei3PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.txtShohizei3PKingaku.Value = Nothing
           '
           'txtKazeiHyojun3PKingaku
           '
           Me.txtKazeiHyojun3PKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
           Me.txtKazeiHyojun3PKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
           Me.txtKazeiHyojun3PKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.DisplayNull
           Me.txtKazeiHyojun3PKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
           Me.txtKazeiHyojun3PKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtKazeiHyojun3PKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.txtKazeiHyojun3PKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
           Me.txtKazeiHyojun3PKingaku.Location = New System.Drawing.Point(92, 380)
           Me.txtKazeiHyojun3PKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
           Me.txtKazeiHyojun3PKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
           Me.txtKazeiHyojun3PKingaku.Name = "txtKazeiHyojun3PKingaku"
           Me.txtKazeiHyojun3PKingaku.ReadOnly = True
           Me.txtKazeiHyojun3PKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.txtKazeiHyojun3PKingaku.Size = New System.Drawing.Size(109, 21)
           Me.txtKazeiHyojun3PKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtKazeiHyojun3PKingaku.TabIndex = 23
           Me.txtKazeiHyojun3PKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.txtKazeiHyojun3PKingaku.Value = Nothing
           '
           'JalnorexLine72
           '
           Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.JalnorexLine72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
           Me.JalnorexLine72.Location = New System.Drawing.Point(204, 377)
           Me.JalnorexLine72.Name = "JalnorexLine72"
           Me.JalnorexLine72.Size = New System.Drawing.Size(146, 28)
           Me.JalnorexLine72.TabIndex = 1473
           Me.JalnorexLine72.TabStop = False
           '
           'JalnorexLine71
           '
           Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.JalnorexLine71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
           Me.JalnorexLine71.Location = New System.Drawing.Point(88, 377)
           Me.JalnorexLine71.Name = "JalnorexLine71"
           Me.JalnorexLine71.Size = New System.Drawing.Size(117, 28)
           Me.JalnorexLine71.TabIndex = 1472
           Me.JalnorexLine71.TabStop = False
           '
           'lblShohizeigaku
           '
           appearance32.BorderColor = System.Drawing.Color.Black
           appearance32.TextHAlignAsString = "Center"
           appearance32.TextVAlignAsString = "Middle"
           Me.lblShohizeigaku.Appearance = appearance32
           Me.lblShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.lblShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.lblShohizeigaku.JustifyFull = True
           Me.lblShohizeigaku.JustifyPaddingLeft = 1
           Me.lblShohizeigaku.JustifyPaddingRight = 1
           Me.lblShohizeigaku.Location = New System.Drawing.Point(205, 351)
           Me.lblShohizeigaku.Name = "lblShohizeigaku"
           Me.lblShohizeigaku.Size = New System.Drawing.Size(112, 26)
           Me.lblShohizeigaku.TabIndex = 1469
           Me.lblShohizeigaku.Text = "消費税額"
           '
           'lblKazeiHyojungaku
           '
           appearance33.BorderColor = System.Drawing.Color.Black
           appearance33.TextHAlignAsString = "Center"
           appearance33.TextVAlignAsString = "Middle"
           Me.lblKazeiHyojungaku.Appearance = appearance33
           Me.lblKazeiHyojungaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.lblKazeiHyojungaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.lblKazeiHyojungaku.JustifyFull = True
           Me.lblKazeiHyojungaku.JustifyPaddingLeft = 1
           Me.lblKazeiHyojungaku.JustifyPaddingRight = 1
           Me.lblKazeiHyojungaku.Location = New System.Drawing.Point(90, 351)
           Me.lblKazeiHyojungaku.Name = "lblKazeiHyojungaku"
           Me.lblKazeiHyojungaku.Size = New System.Drawing.Size(81, 26)
           Me.lblKazeiHyojungaku.TabIndex = 1468
           Me.lblKazeiHyojungaku.Text = "課税標準額"
           '
           'lblYen1
           '
           appearance34.BorderColor = System.Drawing.Color.Black
           appearance34.TextHAlignAsString = "Right"
           appearance34.TextVAlignAsString = "Bottom"
           Me.lblYen1.Appearance = appearance34
           Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.lblYen1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
           Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.lblYen1.JustifyPaddingLeft = 10
           Me.lblYen1.JustifyPaddingRight = 10
           Me.lblYen1.Location = New System.Drawing.Point(204, 350)
           Me.lblYen1.Name = "lblYen1"
           Me.lblYen1.Size = New System.Drawing.Size(146, 28)
           Me.lblYen1.TabIndex = 1471
           Me.lblYen1.Text = "円"
           '
           'SenYenLabel7
           '
           appearance35.BorderColor = System.Drawing.Color.Black
           appearance35.TextHAlignAsString = "Right"
           appearance35.TextVAlignAsString = "Bottom"
           Me.SenYenLabel7.Appearance = appearance35
           Me.SenYenLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.SenYenLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
           Me.SenYenLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.SenYenLabel7.JustifyPaddingLeft = 10
           Me.SenYenLabel7.JustifyPaddingRight = 10
           Me.SenYenLabel7.Location = New System.Drawing.Point(88, 350)
           Me.SenYenLabel7.Name = "lblSenYen7"
           Me.SenYenLabel7.Size = New System.Drawing.Size(117, 28)
           Me.SenYenLabel7.TabIndex = 1470
           Me.SenYenLabel7.Text = "千円"
           '
           'lblBango36
           '
           appearance36.BorderColor = System.Drawing.Color.Black
           appearance36.TextHAlignAsString = "Center"
           appearance36.TextVAlignAsString = "Middle"
           Me.lblBango36.Appearance = appearance36
           Me.lblBango36.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.lblBango36.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
           Me.lblBango36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.lblBango36.Location = New System.Drawing.Point(349, 321)
           Me.lblBango36.Name = "lblBango36"
           Me.lblBango36.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblBango36.Size = New System.Drawing.Size(25, 30)
           Me.lblBango36.TabIndex = 1336
           Me.lblBango36.Text = "40"
           '
           'lblTokurei1
           '
           appearance37.TextVAlignAsString = "Bottom"
           Me.lblTokurei1.Appearance = appearance37
           Me.lblTokurei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.lblTokurei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.lblTokurei1.JustifyFull = True
           Me.lblTokurei1.JustifyPaddingLeft = 10
           Me.lblTokurei1.JustifyPaddingRight = 10
           Me.lblTokurei1.Location = New System.Drawing.Point(31, 121)
           Me.lblTokurei1.Name = "lblTokurei1"
           Me.lblTokurei1.Size = New System.Drawing.Size(185, 14)
           Me.lblTokurei1.TabIndex = 1215
           Me.lblTokurei1.Text = "課税標準額に対する消費"
           '
           'lblBangoSpace3
           '
           appearance38.BorderColor = System.Drawing.Color.Black
           appearance38.TextHAlignAsString = "Center"
           appearance38.TextVAlignAsString = "Middle"
           Me.lblBangoSpace3.Appearance = appearance38
           Me.lblBangoSpace3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.lblBangoSpace3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
           Me.lblBangoSpace3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.lblBangoSpace3.Location = New System.Drawing.Point(349, 349)
           Me.lblBangoSpace3.Name = "lblBangoSpace3"
           Me.lblBangoSpace3.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblBangoSpace3.Size = New System.Drawing.Size(25, 350)
           Me.lblBangoSpace3.TabIndex = 1248
           '
           'cboBankName
           '
           Me.cboBankName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Mouseover
           Me.cboBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
           Me.cboBankName.HighlightText = GrapeCity.Win.Input.HighlightText.SelectionOnFocus
           Me.cboBankName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
           Me.cboBankName.Location = New System.Drawing.Point(34, 542)
           Me.cboBankName.MaxLength = 100
           Me.cboBankName.Name = "cboBankName"
           Me.cboBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.cboBankName.Size = New System.Drawing.Size(180, 20)
           Me.cboBankName.TabIndex = 31
           Me.cboBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.cboBankName.Value = ""
           '
           'lblYubinkyokuName1
           '
           appearance39.BorderColor = System.Drawing.Color.Black
           appearance39.TextHAlignAsString = "Center"
           appearance39.TextVAlignAsString = "Middle"
           Me.lblYubinkyokuName1.Appearance = appearance39
           Me.lblYubinkyokuName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.lblYubinkyokuName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
           Me.lblYubinkyokuName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.lblYubinkyokuName1.JustifyFull = True
           Me.lblYubinkyokuName1.JustifyPaddingLeft = 10
           Me.lblYubinkyokuName1.JustifyPaddingRight = 10
           Me.lblYubinkyokuName1.Location = New System.Drawing.Point(30, 647)
           Me.lblYubinkyokuName1.Name = "lblYubinkyokuName1"
           Me.lblYubinkyokuName1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblYubinkyokuName1.Size = New System.Drawing.Size(117, 28)
           Me.lblYubinkyokuName1.TabIndex = 1396
           Me.lblYubinkyokuName1.Text = "郵便局名等"
           '
           'lblYokinNo1
           '
           appearance40.BorderColor = System.Drawing.Color.Black
           appearance40.TextHAlignAsString = "Center"
           appearance40.TextVAlignAsString = "Bottom"
           Me.lblYokinNo1.Appearance = appearance40
           Me.lblYokinNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.lblYokinNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
           Me.lblYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.lblYokinNo1.Location = New System.Drawing.Point(30, 619)
           Me.lblYokinNo1.Name = "lblYokinNo1"
           Me.lblYokinNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
           Me.lblYokinNo1.Size = New System.Drawing.Size(117, 29)
           Me.lblYokinNo1.TabIndex = 1289
           Me.lblYokinNo1.Text = "ゆうちょ銀行の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貯金記号番号"
           '
           'cboYokinName
           '
           Me.cboYokinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Mouseover
           Me.cboYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.cboYokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
           Me.cboYokinName.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "納税準備", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "貯蓄", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
           Me.cboYokinName.Location = New System.Drawing.Point(34, 594)
           Me.cboYokinName.MaxLength = 8
           Me.cboYokinName.MenuCenterEnabled = True
           Me.cboYokinName.MenuLeftEnabled = True
           Me.cboYokinName.MenuRightEnabled = True
           Me.cboYokinName.Name = "cboYokinName"
           Me.cboYokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.cboYokinName.Size = New System.Drawing.Size(81, 21)
           Me.cboYokinName.TabIndex = 35
           Me.cboYokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.cboYokinName.Value = ""
           '
           'lblYokinName
           '
           appearance41.BorderColor = System.Drawing.Color.Black
           appearance41.TextHAlignAsString = "Right"
           appearance41.TextVAlignAsString = "Middle"
           Me.lblYokinName.Appearance = appearance41
           Me.lblYokinName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.lblYokinName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
           Me.lblYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.lblYokinName.JustifyPaddingLeft = 8
           Me.lblYokinName.JustifyPaddingRight = 8
           Me.lblYokinName.Location = New System.Drawing.Point(30, 588)
           Me.lblYokinName.Name = "lblYokinName"
           Me.lblYokinName.Size = New System.Drawing.Size(117, 32)
           Me.lblYokinName.TabIndex = 1279
           Me.lblYokinName.Text = "預金"
           '
           'txtShitenName
           '
           Me.txtShitenName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Mouseover
           Me.txtShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
           Me.txtShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.txtShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
           Me.txtShitenName.Location = New System.Drawing.Point(34, 565)
           Me.txtShitenName.MaxLength = 12
           Me.txtShitenName.Name = "txtShitenName"
           Me.txtShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.txtShitenName.Size = New System.Drawing.Size(89, 21)
           Me.txtShitenName.TabIndex = 33
           Me.txtShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           '
           'cboShitenKbn
           '
           Me.cboShitenKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Mouseover
           Me.cboShitenKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.cboShitenKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.cboShitenKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
           Me.cboShitenKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "本店", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "支店", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "出張所", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "本所", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "支所", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "上記以外", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
           Me.cboShitenKbn.Location = New System.Drawing.Point(134, 565)
           Me.cboShitenKbn.MenuCenterEnabled = True
           Me.cboShitenKbn.MenuLeftEnabled = True
           Me.cboShitenKbn.MenuRightEnabled = True
           Me.cboShitenKbn.Name = "cboShitenKbn"
           Me.cboShitenKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.cboShitenKbn.Size = New System.Drawing.Size(80, 21)
           Me.cboShitenKbn.TabIndex = 34
           Me.cboShitenKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.cboShitenKbn.Value = ""
           '
           'cboBankKbn
           '
           Me.cboBankKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Mouseover
           Me.cboBankKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
           Me.cboBankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.cboBankKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
           Me.cboBankKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(CType(0, Short), Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
           Me.cboBankKbn.Location = New System.Drawing.Point(225, 542)
           Me.cboBankKbn.MenuCenterEnabled = True
           Me.cboBankKbn.MenuLeftEnabled = True
           Me.cboBankKbn.MenuRightEnabled = True
           Me.cboBankKbn.Name = "cboBankKbn"
           Me.cboBankKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
           Me.cboBankKbn.Size = New System.Drawing.Size(49, 21)
           Me.cboBankKbn.TabIndex = 32
           Me.cboBankKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
           Me.cboBankKbn.Value = ""
           '
           'JalnorexLine25
           '
           Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
           Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
           Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
           Me.JalnorexLine25.Location = New System.Drawing.Point(30, 539)
           Me.JalnorexLine25.Name = "JalnorexLine25"
           Me.JalnorexLine25.Size = New System.Drawing.Size(320, 50)
           Me.JalnorexLine25.TabIndex = 1278
           Me.JalnorexLine25.TabStop = False
           '
           'lblUchiwakeKbn63P2
           '
           appearance42.BorderColor = System.Drawing.Color.Black
           appearance42.TextHAlignAsString = "Center"
           appearance42.TextVAlignAsString = "Middle"
           Me.lblUchiwakeKbn63P2.Appearance = appearance42
       End Sub

   End Class
