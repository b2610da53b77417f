Partial Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase
    '''<summary>
    '''Designerで必要なメソッドです。コード エディタを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtJigyoKazei28G.Location = New System.Drawing.Point(1035, 1169)
        Me.txtJigyoKazei28G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei28G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei28G.Name = "txtJigyoKazei28G"
        Me.txtJigyoKazei28G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei28G.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei28G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei28G.TabIndex = 128
        Me.txtJigyoKazei28G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei28G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei28G.Value = Nothing
        '
        'txtJigyoKazei27G
        '
        Me.txtJigyoKazei27G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei27G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDefaultValue
        Me.txtJigyoKazei27G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei27G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei27G.Location = New System.Drawing.Point(1035, 1128)
        Me.txtJigyoKazei27G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei27G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei27G.Name = "txtJigyoKazei27G"
        Me.txtJigyoKazei27G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei27G.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei27G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei27G.TabIndex = 120
        Me.txtJigyoKazei27G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei27G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei27G.Value = Nothing
        '
        'txtJigyoKazei26G
        '
        Me.txtJigyoKazei26G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei26G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDefaultValue
        Me.txtJigyoKazei26G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei26G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei26G.Location = New System.Drawing.Point(1035, 1087)
        Me.txtJigyoKazei26G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei26G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei26G.Name = "txtJigyoKazei26G"
        Me.txtJigyoKazei26G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei26G.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei26G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei26G.TabIndex = 112
        Me.txtJigyoKazei26G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei26G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei26G.Value = Nothing
        '
        'txtJigyoKazei25G
        '
        Me.txtJigyoKazei25G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei25G.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDefaultValue
        Me.txtJigyoKazei25G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei25G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei25G.Location = New System.Drawing.Point(1035, 1046)
        Me.txtJigyoKazei25G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei25G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei25G.Name = "txtJigyoKazei25G"
        Me.txtJigyoKazei25G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei25G.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei25G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei25G.TabIndex = 104
        Me.txtJigyoKazei25G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei25G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei25G.Value = Nothing
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine27.Location = New System.Drawing.Point(27, 710)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine27.TabIndex = 1263
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine18.Location = New System.Drawing.Point(2, 298)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(314, 1)
        Me.JalnorexLine18.TabIndex = 1261
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(459, 2)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 1450)
        Me.JalnorexLine13.TabIndex = 902
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(316, 2)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 1450)
        Me.JalnorexLine11.TabIndex = 76
        Me.JalnorexLine11.TabStop = False
        '
        'lblInput2Bx2
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblInput2Bx2.Appearance = Appearance1
        Me.lblInput2Bx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Bx2.Location = New System.Drawing.Point(316, 42)
        Me.lblInput2Bx2.Name = "lblInput2Bx2"
        Me.lblInput2Bx2.Size = New System.Drawing.Size(108, 23)
        Me.lblInput2Bx2.TabIndex = 1260
        Me.lblInput2Bx2.Text = "ならないもの"
        '
        'lblInput2Bx1
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblInput2Bx1.Appearance = Appearance2
        Me.lblInput2Bx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Bx1.Location = New System.Drawing.Point(315, 23)
        Me.lblInput2Bx1.Name = "lblInput2Bx1"
        Me.lblInput2Bx1.Size = New System.Drawing.Size(147, 19)
        Me.lblInput2Bx1.TabIndex = 1259
        Me.lblInput2Bx1.Text = "Ａのうち課税取引に"
        '
        'lblJigyoKazei34x5
        '
        Me.lblJigyoKazei34x5.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei34x5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei34x5.IsEllipse = True
        Me.lblJigyoKazei34x5.Location = New System.Drawing.Point(89, 1421)
        Me.lblJigyoKazei34x5.Name = "lblJigyoKazei34x5"
        Me.lblJigyoKazei34x5.Size = New System.Drawing.Size(18, 18)
        Me.lblJigyoKazei34x5.TabIndex = 1250
        Me.lblJigyoKazei34x5.TabStop = False
        Me.lblJigyoKazei34x5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei34x4
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei34x4.Appearance = Appearance3
        Me.lblJigyoKazei34x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei34x4.Location = New System.Drawing.Point(91, 1423)
        Me.lblJigyoKazei34x4.Name = "lblJigyoKazei34x4"
        Me.lblJigyoKazei34x4.Size = New System.Drawing.Size(18, 18)
        Me.lblJigyoKazei34x4.TabIndex = 1258
        Me.lblJigyoKazei34x4.Text = "32"
        '
        'lblJigyoKazei34x3
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei34x3.Appearance = Appearance4
        Me.lblJigyoKazei34x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblJigyoKazei34x3.Location = New System.Drawing.Point(66, 1424)
        Me.lblJigyoKazei34x3.Name = "lblJigyoKazei34x3"
        Me.lblJigyoKazei34x3.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoKazei34x3.TabIndex = 1257
        Me.lblJigyoKazei34x3.Text = "＋"
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine100.Location = New System.Drawing.Point(603, 9)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(573, 1)
        Me.JalnorexLine100.TabIndex = 1253
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine98.Location = New System.Drawing.Point(604, 32)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(573, 1)
        Me.JalnorexLine98.TabIndex = 1251
        Me.JalnorexLine98.TabStop = False
        '
        'lblJigyoKazei34x2
        '
        Me.lblJigyoKazei34x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei34x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei34x2.IsEllipse = True
        Me.lblJigyoKazei34x2.Location = New System.Drawing.Point(39, 1421)
        Me.lblJigyoKazei34x2.Name = "lblJigyoKazei34x2"
        Me.lblJigyoKazei34x2.Size = New System.Drawing.Size(18, 18)
        Me.lblJigyoKazei34x2.TabIndex = 1249
        Me.lblJigyoKazei34x2.TabStop = False
        Me.lblJigyoKazei34x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei34x7
        '
        Me.lblJigyoKazei34x7.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei34x7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei34x7.IsEllipse = True
        Me.lblJigyoKazei34x7.Location = New System.Drawing.Point(156, 1423)
        Me.lblJigyoKazei34x7.Name = "lblJigyoKazei34x7"
        Me.lblJigyoKazei34x7.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei34x7.TabIndex = 1247
        Me.lblJigyoKazei34x7.TabStop = False
        Me.lblJigyoKazei34x7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei34x6
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei34x6.Appearance = Appearance5
        Me.lblJigyoKazei34x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei34x6.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei34x6.Location = New System.Drawing.Point(152, 1409)
        Me.lblJigyoKazei34x6.Name = "lblJigyoKazei34x6"
        Me.lblJigyoKazei34x6.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei34x6.TabIndex = 1248
        Me.lblJigyoKazei34x6.Text = "34"
        '
        'lblJigyoKazei34x1
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei34x1.Appearance = Appearance6
        Me.lblJigyoKazei34x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei34x1.Location = New System.Drawing.Point(40, 1415)
        Me.lblJigyoKazei34x1.Name = "lblJigyoKazei34x1"
        Me.lblJigyoKazei34x1.Size = New System.Drawing.Size(17, 33)
        Me.lblJigyoKazei34x1.TabIndex = 1246
        Me.lblJigyoKazei34x1.Text = "３"
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine80.Location = New System.Drawing.Point(2, 1366)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(458, 1)
        Me.JalnorexLine80.TabIndex = 1245
        Me.JalnorexLine80.TabStop = False
        '
        'lblInput2Ax2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblInput2Ax2.Appearance = Appearance7
        Me.lblInput2Ax2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Ax2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Ax2.Location = New System.Drawing.Point(174, 74)
        Me.lblInput2Ax2.Name = "lblInput2Ax2"
        Me.lblInput2Ax2.Size = New System.Drawing.Size(142, 16)
        Me.lblInput2Ax2.TabIndex = 917
        Me.lblInput2Ax2.Text = "Ａ"
        '
        'lblInput2Ax1
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblInput2Ax1.Appearance = Appearance8
        Me.lblInput2Ax1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Ax1.JustifyFull = True
        Me.lblInput2Ax1.JustifyPaddingLeft = 20
        Me.lblInput2Ax1.JustifyPaddingRight = 20
        Me.lblInput2Ax1.Location = New System.Drawing.Point(174, 36)
        Me.lblInput2Ax1.Name = "lblInput2Ax1"
        Me.lblInput2Ax1.Size = New System.Drawing.Size(142, 19)
        Me.lblInput2Ax1.TabIndex = 916
        Me.lblInput2Ax1.Text = "決算額"
        '
        'lblInput2Kamoku
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblInput2Kamoku.Appearance = Appearance9
        Me.lblInput2Kamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Kamoku.JustifyFull = True
        Me.lblInput2Kamoku.JustifyPaddingLeft = 30
        Me.lblInput2Kamoku.JustifyPaddingRight = 30
        Me.lblInput2Kamoku.Location = New System.Drawing.Point(2, 26)
        Me.lblInput2Kamoku.Name = "lblInput2Kamoku"
        Me.lblInput2Kamoku.Size = New System.Drawing.Size(171, 42)
        Me.lblInput2Kamoku.TabIndex = 901
        Me.lblInput2Kamoku.Text = "科目"
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine97.Location = New System.Drawing.Point(2, 1408)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1174, 1)
        Me.JalnorexLine97.TabIndex = 1244
        Me.JalnorexLine97.TabStop = False
        '
        'txtJigyoKazei34F
        '
        Me.txtJigyoKazei34F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei34F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDefaultValue
        Me.txtJigyoKazei34F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei34F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34F.Location = New System.Drawing.Point(891, 1417)
        Me.txtJigyoKazei34F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei34F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei34F.Name = "txtJigyoKazei34F"
        Me.txtJigyoKazei34F.ReadOnly = True
        Me.txtJigyoKazei34F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei34F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei34F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34F.TabIndex = 164
        Me.txtJigyoKazei34F.TabStop = False
        Me.txtJigyoKazei34F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei34F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei34F.Value = Nothing
        '
        'txtJigyoKazei34E
        '
        Me.txtJigyoKazei34E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei34E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDefaultValue
        Me.txtJigyoKazei34E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei34E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34E.Location = New System.Drawing.Point(748, 1417)
        Me.txtJigyoKazei34E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei34E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei34E.Name = "txtJigyoKazei34E"
        Me.txtJigyoKazei34E.ReadOnly = True
        Me.txtJigyoKazei34E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei34E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei34E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34E.TabIndex = 163
        Me.txtJigyoKazei34E.TabStop = False
        Me.txtJigyoKazei34E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei34E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei34E.Value = Nothing
        '
        'txtJigyoKazei34D
        '
        Me.txtJigyoKazei34D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei34D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDefaultValue
        Me.txtJigyoKazei34D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei34D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34D.Location = New System.Drawing.Point(607, 1417)
        Me.txtJigyoKazei34D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei34D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei34D.Name = "txtJigyoKazei34D"
        Me.txtJigyoKazei34D.ReadOnly = True
        Me.txtJigyoKazei34D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei34D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei34D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34D.TabIndex = 162
        Me.txtJigyoKazei34D.TabStop = False
        Me.txtJigyoKazei34D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei34D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei34D.Value = Nothing
        '
        'txtJigyoKazei34C
        '
        Me.txtJigyoKazei34C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei34C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDefaultValue
        Me.txtJigyoKazei34C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei34C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34C.Location = New System.Drawing.Point(464, 1417)
        Me.txtJigyoKazei34C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei34C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei34C.Name = "txtJigyoKazei34C"
        Me.txtJigyoKazei34C.ReadOnly = True
        Me.txtJigyoKazei34C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei34C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei34C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34C.TabIndex = 161
        Me.txtJigyoKazei34C.TabStop = False
        Me.txtJigyoKazei34C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei34C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei34C.Value = Nothing
        '
        'txtJigyoKazei34A
        '
        Me.txtJigyoKazei34A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei34A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDefaultValue
        Me.txtJigyoKazei34A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei34A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei34A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei34A.Location = New System.Drawing.Point(176, 1417)
        Me.txtJigyoKazei34A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei34A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei34A.Name = "txtJigyoKazei34A"
        Me.txtJigyoKazei34A.ReadOnly = True
        Me.txtJigyoKazei34A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei34A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei34A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei34A.TabIndex = 160
        Me.txtJigyoKazei34A.TabStop = False
        Me.txtJigyoKazei34A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei34A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKazei34A.Value = Nothing
        '
        'lblInput2Cx2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblInput2Cx2.Appearance = Appearance10
        Me.lblInput2Cx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Cx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Cx2.Location = New System.Drawing.Point(460, 42)
        Me.lblInput2Cx2.Name = "lblInput2Cx2"
        Me.lblInput2Cx2.Size = New System.Drawing.Size(142, 23)
        Me.lblInput2Cx2.TabIndex = 1237
        Me.lblInput2Cx2.Text = "（Ａ－Ｂ）"
        '
        'lblInput2Cx3
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblInput2Cx3.Appearance = Appearance11
        Me.lblInput2Cx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Cx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Cx3.Location = New System.Drawing.Point(460, 74)
        Me.lblInput2Cx3.Name = "lblInput2Cx3"
        Me.lblInput2Cx3.Size = New System.Drawing.Size(142, 16)
        Me.lblInput2Cx3.TabIndex = 1236
        Me.lblInput2Cx3.Text = "Ｃ"
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine96.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine96.Location = New System.Drawing.Point(889, 1368)
        Me.JalnorexLine96.Name = "JalnorexLine96"
    End Sub

End Class
