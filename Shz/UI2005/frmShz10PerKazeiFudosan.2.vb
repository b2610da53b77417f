Partial Public Class frmShz10PerKazeiFudosan
    Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()

        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFx2.Appearance = appearance1
        Me.lblFx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx2.JustifyFull = True
        Me.lblFx2.JustifyPaddingLeft = 20
        Me.lblFx2.JustifyPaddingRight = 17
        Me.lblFx2.Location = New System.Drawing.Point(890, 53)
        Me.lblFx2.Name = "lblFx2"
        Me.lblFx2.Size = New System.Drawing.Size(140, 23)
        Me.lblFx2.TabIndex = 1299
        Me.lblFx2.Text = "7.8％適用分"
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblFx3.Appearance = appearance2
        Me.lblFx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx3.Location = New System.Drawing.Point(890, 73)
        Me.lblFx3.Name = "lblFx3"
        Me.lblFx3.Size = New System.Drawing.Size(137, 17)
        Me.lblFx3.TabIndex = 1300
        Me.lblFx3.Text = "Ｆ"
        appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Bottom"
        Me.lblFx1.Appearance = appearance3
        Me.lblFx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx1.JustifyFull = True
        Me.lblFx1.JustifyPaddingLeft = 17
        Me.lblFx1.JustifyPaddingRight = 17
        Me.lblFx1.Location = New System.Drawing.Point(890, 32)
        Me.lblFx1.Name = "lblFx1"
        Me.lblFx1.Size = New System.Drawing.Size(140, 23)
        Me.lblFx1.TabIndex = 1298
        Me.lblFx1.Text = "うち標準税率"
        appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance4.TextHAlignAsString = "Left"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblEx2.Appearance = appearance4
        Me.lblEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx2.JustifyFull = True
        Me.lblEx2.JustifyPaddingLeft = 20
        Me.lblEx2.JustifyPaddingRight = 17
        Me.lblEx2.Location = New System.Drawing.Point(748, 53)
        Me.lblEx2.Name = "lblEx2"
        Me.lblEx2.Size = New System.Drawing.Size(140, 23)
        Me.lblEx2.TabIndex = 1296
        Me.lblEx2.Text = "6.24％適用分"
        appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblDx2.Appearance = appearance5
        Me.lblDx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx2.JustifyFull = True
        Me.lblDx2.JustifyPaddingLeft = 20
        Me.lblDx2.JustifyPaddingRight = 17
        Me.lblDx2.Location = New System.Drawing.Point(605, 53)
        Me.lblDx2.Name = "lblDx2"
        Me.lblDx2.Size = New System.Drawing.Size(140, 23)
        Me.lblDx2.TabIndex = 1294
        Me.lblDx2.Text = "6.3％適用分"
        appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance6.TextHAlignAsString = "Left"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblBx3.Appearance = appearance6
        Me.lblBx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx3.Location = New System.Drawing.Point(340, 52)
        Me.lblBx3.Name = "lblBx3"
        Me.lblBx3.Size = New System.Drawing.Size(108, 24)
        Me.lblBx3.TabIndex = 1290
        Me.lblBx3.Text = "いもの　　"
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblEx3.Appearance = appearance7
        Me.lblEx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx3.Location = New System.Drawing.Point(748, 73)
        Me.lblEx3.Name = "lblEx3"
        Me.lblEx3.Size = New System.Drawing.Size(137, 17)
        Me.lblEx3.TabIndex = 1297
        Me.lblEx3.Text = "Ｅ"
        appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Bottom"
        Me.lblEx1.Appearance = appearance8
        Me.lblEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx1.JustifyFull = True
        Me.lblEx1.JustifyPaddingLeft = 17
        Me.lblEx1.JustifyPaddingRight = 17
        Me.lblEx1.Location = New System.Drawing.Point(748, 32)
        Me.lblEx1.Name = "lblEx1"
        Me.lblEx1.Size = New System.Drawing.Size(140, 23)
        Me.lblEx1.TabIndex = 1295
        Me.lblEx1.Text = "うち軽減税率"
        appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Bottom"
        Me.lblDx1.Appearance = appearance9
        Me.lblDx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx1.JustifyFull = True
        Me.lblDx1.JustifyPaddingLeft = 17
        Me.lblDx1.JustifyPaddingRight = 17
        Me.lblDx1.Location = New System.Drawing.Point(605, 32)
        Me.lblDx1.Name = "lblDx1"
        Me.lblDx1.Size = New System.Drawing.Size(140, 23)
        Me.lblDx1.TabIndex = 1293
        Me.lblDx1.Text = "うち旧税率"
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblDx3.Appearance = appearance10
        Me.lblDx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx3.Location = New System.Drawing.Point(605, 73)
        Me.lblDx3.Name = "lblDx3"
        Me.lblDx3.Size = New System.Drawing.Size(137, 17)
        Me.lblDx3.TabIndex = 1292
        Me.lblDx3.Text = "Ｄ"
        appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblCx1.Appearance = appearance11
        Me.lblCx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx1.Location = New System.Drawing.Point(460, 33)
        Me.lblCx1.Name = "lblCx1"
        Me.lblCx1.Size = New System.Drawing.Size(142, 26)
        Me.lblCx1.TabIndex = 1291
        Me.lblCx1.Text = "課税取引金額"
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Bottom"
        Me.lblBx4.Appearance = appearance12
        Me.lblBx4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx4.Location = New System.Drawing.Point(317, 74)
        Me.lblBx4.Name = "lblBx4"
        Me.lblBx4.Size = New System.Drawing.Size(141, 17)
        Me.lblBx4.TabIndex = 1287
        Me.lblBx4.Text = "Ｂ"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(889, 33)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 675)
        Me.JalnorexLine43.TabIndex = 1284
        Me.JalnorexLine43.TabStop = False
        '
        'txtFudosanKazei14F
        '
        Me.txtFudosanKazei14F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei14F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei14F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei14F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei14F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei14F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei14F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei14F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei14F.Location = New System.Drawing.Point(892, 635)
        Me.txtFudosanKazei14F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei14F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei14F.Name = "txtFudosanKazei14F"
        Me.txtFudosanKazei14F.ReadOnly = True
        Me.txtFudosanKazei14F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei14F.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei14F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei14F.TabIndex = 72
        Me.txtFudosanKazei14F.TabStop = False
        Me.txtFudosanKazei14F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei14F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei14F.Value = Nothing
        '
        'txtFudosanKazei13F
        '
        Me.txtFudosanKazei13F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei13F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei13F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei13F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei13F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei13F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei13F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei13F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei13F.Location = New System.Drawing.Point(892, 593)
        Me.txtFudosanKazei13F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei13F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei13F.Name = "txtFudosanKazei13F"
        Me.txtFudosanKazei13F.ReadOnly = True
        Me.txtFudosanKazei13F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei13F.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei13F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei13F.TabIndex = 66
        Me.txtFudosanKazei13F.TabStop = False
        Me.txtFudosanKazei13F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei13F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei13F.Value = Nothing
        '
        'txtFudosanKazei12F
        '
        Me.txtFudosanKazei12F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei12F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei12F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei12F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei12F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei12F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei12F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei12F.Location = New System.Drawing.Point(892, 553)
        Me.txtFudosanKazei12F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei12F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei12F.Name = "txtFudosanKazei12F"
        Me.txtFudosanKazei12F.ReadOnly = True
        Me.txtFudosanKazei12F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei12F.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei12F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei12F.TabIndex = 60
        Me.txtFudosanKazei12F.TabStop = False
        Me.txtFudosanKazei12F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei12F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei12F.Value = Nothing
        '
        'txtFudosanKazei11F
        '
        Me.txtFudosanKazei11F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei11F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei11F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei11F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei11F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei11F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei11F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei11F.Location = New System.Drawing.Point(892, 511)
        Me.txtFudosanKazei11F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei11F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei11F.Name = "txtFudosanKazei11F"
        Me.txtFudosanKazei11F.ReadOnly = True
        Me.txtFudosanKazei11F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei11F.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei11F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei11F.TabIndex = 53
        Me.txtFudosanKazei11F.TabStop = False
        Me.txtFudosanKazei11F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei11F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei11F.Value = Nothing
        '
        'txtFudosanKazei10F
        '
        Me.txtFudosanKazei10F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei10F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei10F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei10F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei10F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei10F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei10F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei10F.Location = New System.Drawing.Point(892, 470)
        Me.txtFudosanKazei10F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei10F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei10F.Name = "txtFudosanKazei10F"
        Me.txtFudosanKazei10F.ReadOnly = True
        Me.txtFudosanKazei10F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei10F.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei10F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10F.TabIndex = 47
        Me.txtFudosanKazei10F.TabStop = False
        Me.txtFudosanKazei10F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei10F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei10F.Value = Nothing
        '
        'txtFudosanKazei7F
        '
        Me.txtFudosanKazei7F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei7F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei7F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei7F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei7F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei7F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei7F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei7F.Location = New System.Drawing.Point(892, 348)
        Me.txtFudosanKazei7F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei7F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei7F.Name = "txtFudosanKazei7F"
        Me.txtFudosanKazei7F.ReadOnly = True
        Me.txtFudosanKazei7F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei7F.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei7F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei7F.TabIndex = 37
        Me.txtFudosanKazei7F.TabStop = False
        Me.txtFudosanKazei7F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei7F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei7F.Value = Nothing
        '
        'txtFudosanKazei5F
        '
        Me.txtFudosanKazei5F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei5F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei5F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei5F.Location = New System.Drawing.Point(892, 265)
        Me.txtFudosanKazei5F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5F.Name = "txtFudosanKazei5F"
        Me.txtFudosanKazei5F.ReadOnly = True
        Me.txtFudosanKazei5F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei5F.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5F.TabIndex = 30
        Me.txtFudosanKazei5F.TabStop = False
        Me.txtFudosanKazei5F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei5F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei5F.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine39.Location = New System.Drawing.Point(890, 668)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine39.TabIndex = 1283
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine40.Location = New System.Drawing.Point(890, 381)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(142, 39)
        Me.JalnorexLine40.TabIndex = 1280
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine41.Location = New System.Drawing.Point(890, 422)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(142, 39)
        Me.JalnorexLine41.TabIndex = 1282
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine42.Location = New System.Drawing.Point(890, 298)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine42.TabIndex = 1281
        Me.JalnorexLine42.TabStop = False
        '
        'txtFudosanKazei4F
        '
        Me.txtFudosanKazei4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei4F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei4F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei4F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei4F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei4F.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei4F.Location = New System.Drawing.Point(892, 223)
        Me.txtFudosanKazei4F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei4F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei4F.Name = "txtFudosanKazei4F"
        Me.txtFudosanKazei4F.ReadOnly = True
        Me.txtFudosanKazei4F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei4F.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei4F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei4F.TabIndex = 24
        Me.txtFudosanKazei4F.TabStop = False
        Me.txtFudosanKazei4F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei4F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei4F.Value = Nothing
        '
        'txtFudosanKazei2F
        '
        Me.txtFudosanKazei2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei2F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei2F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei2F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei2F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei2F.Location = New System.Drawing.Point(892, 141)
        Me.txtFudosanKazei2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei2F.Name = "txtFudosanKazei2F"
        Me.txtFudosanKazei2F.ReadOnly = True
        Me.txtFudosanKazei2F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei2F.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei2F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei2F.TabIndex = 11
        Me.txtFudosanKazei2F.TabStop = False
        Me.txtFudosanKazei2F.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazei2F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei2F.Value = Nothing
        '
        'txtFudosanKazei3F
        '
        Me.txtFudosanKazei3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei3F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtFudosanKazei3F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtFudosanKazei3F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)

    End Sub

#End Region

End Class
