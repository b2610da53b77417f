Partial Class frmShz10PerKazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Me.txtJigyoKazei3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei3F.Name = "txtJigyoKazei3F"
        Me.txtJigyoKazei3F.ReadOnly = True
        Me.txtJigyoKazei3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei3F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei3F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei3F.TabIndex = 12
        Me.txtJigyoKazei3F.TabStop = False
        Me.txtJigyoKazei3F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei3F.Value = Nothing
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine91.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine91.Location = New System.Drawing.Point(890, 133)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine91.TabIndex = 1207
        Me.JalnorexLine91.TabStop = False
        '
        'txtJigyoKazei1F
        '
        Me.txtJigyoKazei1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei1F.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyoKazei1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei1F.Location = New System.Drawing.Point(891, 107)
        Me.txtJigyoKazei1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei1F.Name = "txtJigyoKazei1F"
        Me.txtJigyoKazei1F.ReadOnly = True
        Me.txtJigyoKazei1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei1F.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1F.TabIndex = 5
        Me.txtJigyoKazei1F.TabStop = False
        Me.txtJigyoKazei1F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei1F.Value = Nothing
        '
        'lblFx3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFx3.Appearance = Appearance1
        Me.lblFx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx3.Location = New System.Drawing.Point(890, 73)
        Me.lblFx3.Name = "lblFx3"
        Me.lblFx3.Size = New System.Drawing.Size(137, 17)
        Me.lblFx3.TabIndex = 1206
        Me.lblFx3.Text = "Ｆ"
        '
        'lblFx1
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblFx1.Appearance = Appearance2
        Me.lblFx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx1.JustifyFull = True
        Me.lblFx1.JustifyPaddingLeft = 17
        Me.lblFx1.JustifyPaddingRight = 17
        Me.lblFx1.Location = New System.Drawing.Point(890, 32)
        Me.lblFx1.Name = "lblFx1"
        Me.lblFx1.Size = New System.Drawing.Size(140, 23)
        Me.lblFx1.TabIndex = 1204
        Me.lblFx1.Text = "うち標準税率"
        '
        'lblYen6
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblYen6.Appearance = Appearance3
        Me.lblYen6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen6.Location = New System.Drawing.Point(1015, 94)
        Me.lblYen6.Name = "lblYen6"
        Me.lblYen6.Size = New System.Drawing.Size(16, 15)
        Me.lblYen6.TabIndex = 1203
        Me.lblYen6.Text = "円"
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine86.Location = New System.Drawing.Point(888, 33)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(1, 1459)
        Me.JalnorexLine86.TabIndex = 1198
        Me.JalnorexLine86.TabStop = False
        '
        'lblEx2
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblEx2.Appearance = Appearance4
        Me.lblEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx2.JustifyFull = True
        Me.lblEx2.JustifyPaddingLeft = 20
        Me.lblEx2.JustifyPaddingRight = 17
        Me.lblEx2.Location = New System.Drawing.Point(748, 53)
        Me.lblEx2.Name = "lblEx2"
        Me.lblEx2.Size = New System.Drawing.Size(140, 23)
        Me.lblEx2.TabIndex = 928
        Me.lblEx2.Text = "6.24％適用分"
        '
        'lblDx2
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblDx2.Appearance = Appearance5
        Me.lblDx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx2.JustifyFull = True
        Me.lblDx2.JustifyPaddingLeft = 20
        Me.lblDx2.JustifyPaddingRight = 17
        Me.lblDx2.Location = New System.Drawing.Point(605, 53)
        Me.lblDx2.Name = "lblDx2"
        Me.lblDx2.Size = New System.Drawing.Size(140, 23)
        Me.lblDx2.TabIndex = 926
        Me.lblDx2.Text = "6.3％適用分"
        '
        'lblBx3
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblBx3.Appearance = Appearance6
        Me.lblBx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx3.Location = New System.Drawing.Point(340, 52)
        Me.lblBx3.Name = "lblBx3"
        Me.lblBx3.Size = New System.Drawing.Size(108, 24)
        Me.lblBx3.TabIndex = 921
        Me.lblBx3.Text = "いもの　　"
        '
        'lblKeihi
        '
        Me.lblKeihi.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeihi.IsVertical = True
        Me.lblKeihi.Location = New System.Drawing.Point(7, 382)
        Me.lblKeihi.Name = "lblKeihi"
        Me.lblKeihi.Size = New System.Drawing.Size(15, 1021)
        Me.lblKeihi.TabIndex = 1197
        Me.lblKeihi.TabStop = False
        Me.lblKeihi.Text = "経　　　　　　　　　　　　　　　　　　　　　　　　　　　　　費"
        Me.lblKeihi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine84.Location = New System.Drawing.Point(746, 1408)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine84.TabIndex = 1196
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine83.Location = New System.Drawing.Point(604, 1408)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine83.TabIndex = 1195
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine82.Location = New System.Drawing.Point(460, 1408)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine82.TabIndex = 1194
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Diagonal
        Me.JalnorexLine81.Location = New System.Drawing.Point(318, 1408)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine81.TabIndex = 1193
        Me.JalnorexLine81.TabStop = False
        '
        'txtJigyoKazei33A
        '
        Me.txtJigyoKazei33A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei33A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei33A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyoKazei33A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei33A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei33A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei33A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei33A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei33A.Location = New System.Drawing.Point(176, 1415)
        Me.txtJigyoKazei33A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei33A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei33A.Name = "txtJigyoKazei33A"
        Me.txtJigyoKazei33A.ReadOnly = True
        Me.txtJigyoKazei33A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei33A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei33A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei33A.TabIndex = 154
        Me.txtJigyoKazei33A.TabStop = False
        Me.txtJigyoKazei33A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei33A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei33A.Value = Nothing
        '
        'lblJigyoKazei33x3
        '
        Me.lblJigyoKazei33x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei33x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei33x3.IsEllipse = True
        Me.lblJigyoKazei33x3.Location = New System.Drawing.Point(156, 1421)
        Me.lblJigyoKazei33x3.Name = "lblJigyoKazei33x3"
        Me.lblJigyoKazei33x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei33x3.TabIndex = 1191
        Me.lblJigyoKazei33x3.TabStop = False
        Me.lblJigyoKazei33x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei33x2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei33x2.Appearance = Appearance7
        Me.lblJigyoKazei33x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei33x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei33x2.Location = New System.Drawing.Point(152, 1408)
        Me.lblJigyoKazei33x2.Name = "lblJigyoKazei33x2"
        Me.lblJigyoKazei33x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei33x2.TabIndex = 1190
        Me.lblJigyoKazei33x2.Text = "33"
        '
        'lblJigyoKazei33x1
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei33x1.Appearance = Appearance8
        Me.lblJigyoKazei33x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei33x1.JustifyFull = True
        Me.lblJigyoKazei33x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei33x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei33x1.Location = New System.Drawing.Point(2, 1411)
        Me.lblJigyoKazei33x1.Name = "lblJigyoKazei33x1"
        Me.lblJigyoKazei33x1.Size = New System.Drawing.Size(149, 40)
        Me.lblJigyoKazei33x1.TabIndex = 1189
        Me.lblJigyoKazei33x1.Text = "差引金額"
        '
        'txtJigyoKazei32E
        '
        Me.txtJigyoKazei32E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32E.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyoKazei32E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32E.Location = New System.Drawing.Point(748, 1373)
        Me.txtJigyoKazei32E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32E.Name = "txtJigyoKazei32E"
        Me.txtJigyoKazei32E.ReadOnly = True
        Me.txtJigyoKazei32E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32E.TabIndex = 152
        Me.txtJigyoKazei32E.TabStop = False
        Me.txtJigyoKazei32E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32E.Value = Nothing
        '
        'txtJigyoKazei32D
        '
        Me.txtJigyoKazei32D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyoKazei32D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32D.Location = New System.Drawing.Point(606, 1373)
        Me.txtJigyoKazei32D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32D.Name = "txtJigyoKazei32D"
        Me.txtJigyoKazei32D.ReadOnly = True
        Me.txtJigyoKazei32D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32D.Size = New System.Drawing.Size(137, 24)
        Me.txtJigyoKazei32D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32D.TabIndex = 151
        Me.txtJigyoKazei32D.TabStop = False
        Me.txtJigyoKazei32D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32D.Value = Nothing
        '
        'txtJigyoKazei32C
        '
        Me.txtJigyoKazei32C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyoKazei32C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32C.Location = New System.Drawing.Point(462, 1373)
        Me.txtJigyoKazei32C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32C.Name = "txtJigyoKazei32C"
        Me.txtJigyoKazei32C.ReadOnly = True
        Me.txtJigyoKazei32C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32C.Size = New System.Drawing.Size(139, 24)
        Me.txtJigyoKazei32C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32C.TabIndex = 150
        Me.txtJigyoKazei32C.TabStop = False
        Me.txtJigyoKazei32C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32C.Value = Nothing
        '
        'txtJigyoKazei32B
        '
        Me.txtJigyoKazei32B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyoKazei32B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32B.Location = New System.Drawing.Point(319, 1373)
        Me.txtJigyoKazei32B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32B.Name = "txtJigyoKazei32B"
        Me.txtJigyoKazei32B.ReadOnly = True
        Me.txtJigyoKazei32B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32B.TabIndex = 149
        Me.txtJigyoKazei32B.TabStop = False
        Me.txtJigyoKazei32B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32B.Value = Nothing
        '
        'txtJigyoKazei32A
        '
        Me.txtJigyoKazei32A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei32A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyoKazei32A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei32A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei32A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei32A.Location = New System.Drawing.Point(176, 1373)
        Me.txtJigyoKazei32A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei32A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei32A.Name = "txtJigyoKazei32A"
        Me.txtJigyoKazei32A.ReadOnly = True
        Me.txtJigyoKazei32A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei32A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei32A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei32A.TabIndex = 148
        Me.txtJigyoKazei32A.TabStop = False
        Me.txtJigyoKazei32A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei32A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei32A.Value = Nothing
        '
        'lblJigyoKazei32x3
        '
        Me.lblJigyoKazei32x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazei32x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazei32x3.IsEllipse = True
        Me.lblJigyoKazei32x3.Location = New System.Drawing.Point(156, 1379)
        Me.lblJigyoKazei32x3.Name = "lblJigyoKazei32x3"
        Me.lblJigyoKazei32x3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoKazei32x3.TabIndex = 1183
        Me.lblJigyoKazei32x3.TabStop = False
        Me.lblJigyoKazei32x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoKazei32x2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei32x2.Appearance = Appearance9
        Me.lblJigyoKazei32x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei32x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei32x2.Location = New System.Drawing.Point(152, 1365)
        Me.lblJigyoKazei32x2.Name = "lblJigyoKazei32x2"
        Me.lblJigyoKazei32x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei32x2.TabIndex = 1182
        Me.lblJigyoKazei32x2.Text = "32"
        '
        'lblJigyoKazei32x1
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei32x1.Appearance = Appearance10
        Me.lblJigyoKazei32x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei32x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei32x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei32x1.Location = New System.Drawing.Point(28, 1365)
        Me.lblJigyoKazei32x1.Name = "lblJigyoKazei32x1"
        Me.lblJigyoKazei32x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei32x1.TabIndex = 1181
        Me.lblJigyoKazei32x1.Text = "計"
        '
        'txtJigyoKazei31E
        '
        Me.txtJigyoKazei31E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei31E.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyoKazei31E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei31E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31E.Location = New System.Drawing.Point(748, 1332)
        Me.txtJigyoKazei31E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei31E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei31E.Name = "txtJigyoKazei31E"
        Me.txtJigyoKazei31E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei31E.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei31E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31E.TabIndex = 146
        Me.txtJigyoKazei31E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei31E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei31E.Value = Nothing
        '
        'txtJigyoKazei31D
        '
        Me.txtJigyoKazei31D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei31D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyoKazei31D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei31D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei31D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei31D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
