Partial Public Class frmShzFuhyo5
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtUriagetaikaShohizeigaku
        '
        Me.txtUriagetaikaShohizeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtUriagetaikaShohizeigaku.Name = "txtUriagetaikaShohizeigaku"
        Me.txtUriagetaikaShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUriagetaikaShohizeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtUriagetaikaShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtUriagetaikaShohizeigaku.TabIndex = 2
        Me.txtUriagetaikaShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtUriagetaikaShohizeigaku.Value = Nothing
        '
        'lblNo18
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblNo18.Appearance = Appearance13
        Me.lblNo18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo18.Location = New System.Drawing.Point(535, 507)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.Size = New System.Drawing.Size(25, 40)
        Me.lblNo18.TabIndex = 86
        Me.lblNo18.Text = "⑱"
        '
        'txtKeisansikiSelect
        '
        Me.txtKeisansikiSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKeisansikiSelect.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeisansikiSelect.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKeisansikiSelect.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKeisansikiSelect.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeisansikiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeisansikiSelect.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKeisansikiSelect.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKeisansikiSelect.Location = New System.Drawing.Point(568, 884)
        Me.txtKeisansikiSelect.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKeisansikiSelect.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKeisansikiSelect.Name = "txtKeisansikiSelect"
        Me.txtKeisansikiSelect.ReadOnly = True
        Me.txtKeisansikiSelect.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKeisansikiSelect.Size = New System.Drawing.Size(160, 24)
        Me.txtKeisansikiSelect.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeisansikiSelect.TabIndex = 37
        Me.txtKeisansikiSelect.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKeisansikiSelect.Value = Nothing
        '
        'txtShiireritsu2
        '
        Me.txtShiireritsu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireritsu2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireritsu2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireritsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireritsu2.Location = New System.Drawing.Point(179, 564)
        Me.txtShiireritsu2.Name = "txtShiireritsu2"
        Me.txtShiireritsu2.ReadOnly = True
        Me.txtShiireritsu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireritsu2.Size = New System.Drawing.Size(41, 20)
        Me.txtShiireritsu2.TabIndex = 24
        Me.txtShiireritsu2.TabStop = False
        Me.txtShiireritsu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShiireritsu1
        '
        Me.txtShiireritsu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireritsu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireritsu1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiireritsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireritsu1.Location = New System.Drawing.Point(424, 174)
        Me.txtShiireritsu1.Name = "txtShiireritsu1"
        Me.txtShiireritsu1.ReadOnly = True
        Me.txtShiireritsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiireritsu1.Size = New System.Drawing.Size(41, 20)
        Me.txtShiireritsu1.TabIndex = 4
        Me.txtShiireritsu1.TabStop = False
        Me.txtShiireritsu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexTransparentLabel6
        '
        Me.JalnorexTransparentLabel6.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexTransparentLabel6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JalnorexTransparentLabel6.IsEllipse = True
        Me.JalnorexTransparentLabel6.Location = New System.Drawing.Point(541, 767)
        Me.JalnorexTransparentLabel6.Name = "JalnorexTransparentLabel6"
        Me.JalnorexTransparentLabel6.Size = New System.Drawing.Size(14, 14)
        Me.JalnorexTransparentLabel6.TabIndex = 675
        Me.JalnorexTransparentLabel6.TabStop = False
        Me.JalnorexTransparentLabel6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexTransparentLabel5
        '
        Me.JalnorexTransparentLabel5.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexTransparentLabel5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JalnorexTransparentLabel5.IsEllipse = True
        Me.JalnorexTransparentLabel5.Location = New System.Drawing.Point(541, 738)
        Me.JalnorexTransparentLabel5.Name = "JalnorexTransparentLabel5"
        Me.JalnorexTransparentLabel5.Size = New System.Drawing.Size(14, 14)
        Me.JalnorexTransparentLabel5.TabIndex = 674
        Me.JalnorexTransparentLabel5.TabStop = False
        Me.JalnorexTransparentLabel5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexTransparentLabel2
        '
        Me.JalnorexTransparentLabel2.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexTransparentLabel2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JalnorexTransparentLabel2.IsEllipse = True
        Me.JalnorexTransparentLabel2.Location = New System.Drawing.Point(541, 651)
        Me.JalnorexTransparentLabel2.Name = "JalnorexTransparentLabel2"
        Me.JalnorexTransparentLabel2.Size = New System.Drawing.Size(14, 14)
        Me.JalnorexTransparentLabel2.TabIndex = 671
        Me.JalnorexTransparentLabel2.TabStop = False
        Me.JalnorexTransparentLabel2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoshaCase17
        '
        Me.lblJigyoshaCase17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase17.Location = New System.Drawing.Point(4, 764)
        Me.lblJigyoshaCase17.Name = "lblJigyoshaCase17"
        Me.lblJigyoshaCase17.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase17.TabIndex = 736
        Me.lblJigyoshaCase17.Text = "合"
        '
        'lblJigyoshaCase16
        '
        Me.lblJigyoshaCase16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase16.Location = New System.Drawing.Point(4, 738)
        Me.lblJigyoshaCase16.Name = "lblJigyoshaCase16"
        Me.lblJigyoshaCase16.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase16.TabIndex = 735
        Me.lblJigyoshaCase16.Text = "場"
        '
        'lblJigyoshaCase15
        '
        Me.lblJigyoshaCase15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase15.Location = New System.Drawing.Point(4, 712)
        Me.lblJigyoshaCase15.Name = "lblJigyoshaCase15"
        Me.lblJigyoshaCase15.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase15.TabIndex = 734
        Me.lblJigyoshaCase15.Text = "の"
        '
        'lblJigyoshaCase14
        '
        Me.lblJigyoshaCase14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase14.Location = New System.Drawing.Point(4, 682)
        Me.lblJigyoshaCase14.Name = "lblJigyoshaCase14"
        Me.lblJigyoshaCase14.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase14.TabIndex = 733
        Me.lblJigyoshaCase14.Text = "者"
        '
        'lblJigyoshaCase13
        '
        Me.lblJigyoshaCase13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase13.Location = New System.Drawing.Point(4, 653)
        Me.lblJigyoshaCase13.Name = "lblJigyoshaCase13"
        Me.lblJigyoshaCase13.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase13.TabIndex = 732
        Me.lblJigyoshaCase13.Text = "業"
        '
        'lblJigyoshaCase12
        '
        Me.lblJigyoshaCase12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase12.Location = New System.Drawing.Point(4, 622)
        Me.lblJigyoshaCase12.Name = "lblJigyoshaCase12"
        Me.lblJigyoshaCase12.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase12.TabIndex = 731
        Me.lblJigyoshaCase12.Text = "事"
        '
        'lblJigyoshaCase11
        '
        Me.lblJigyoshaCase11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase11.Location = New System.Drawing.Point(4, 592)
        Me.lblJigyoshaCase11.Name = "lblJigyoshaCase11"
        Me.lblJigyoshaCase11.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase11.TabIndex = 730
        Me.lblJigyoshaCase11.Text = "む"
        '
        'lblJigyoshaCase10
        '
        Me.lblJigyoshaCase10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase10.Location = New System.Drawing.Point(4, 563)
        Me.lblJigyoshaCase10.Name = "lblJigyoshaCase10"
        Me.lblJigyoshaCase10.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase10.TabIndex = 729
        Me.lblJigyoshaCase10.Text = "営"
        '
        'lblJigyoshaCase9
        '
        Me.lblJigyoshaCase9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase9.Location = New System.Drawing.Point(4, 538)
        Me.lblJigyoshaCase9.Name = "lblJigyoshaCase9"
        Me.lblJigyoshaCase9.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase9.TabIndex = 728
        Me.lblJigyoshaCase9.Text = "を"
        '
        'lblJigyoshaCase8
        '
        Me.lblJigyoshaCase8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase8.Location = New System.Drawing.Point(4, 512)
        Me.lblJigyoshaCase8.Name = "lblJigyoshaCase8"
        Me.lblJigyoshaCase8.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase8.TabIndex = 727
        Me.lblJigyoshaCase8.Text = "業"
        '
        'lblJigyoshaCase7
        '
        Me.lblJigyoshaCase7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase7.Location = New System.Drawing.Point(4, 484)
        Me.lblJigyoshaCase7.Name = "lblJigyoshaCase7"
        Me.lblJigyoshaCase7.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase7.TabIndex = 726
        Me.lblJigyoshaCase7.Text = "事"
        '
        'lblJigyoshaCase6
        '
        Me.lblJigyoshaCase6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase6.Location = New System.Drawing.Point(4, 455)
        Me.lblJigyoshaCase6.Name = "lblJigyoshaCase6"
        Me.lblJigyoshaCase6.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase6.TabIndex = 725
        Me.lblJigyoshaCase6.Text = "の"
        '
        'lblJigyoshaCase5
        '
        Me.lblJigyoshaCase5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase5.Location = New System.Drawing.Point(4, 424)
        Me.lblJigyoshaCase5.Name = "lblJigyoshaCase5"
        Me.lblJigyoshaCase5.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase5.TabIndex = 724
        Me.lblJigyoshaCase5.Text = "上"
        '
        'lblJigyoshaCase4
        '
        Me.lblJigyoshaCase4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase4.Location = New System.Drawing.Point(4, 391)
        Me.lblJigyoshaCase4.Name = "lblJigyoshaCase4"
        Me.lblJigyoshaCase4.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase4.TabIndex = 723
        Me.lblJigyoshaCase4.Text = "以"
        '
        'lblJigyoshaCase3
        '
        Me.lblJigyoshaCase3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase3.Location = New System.Drawing.Point(4, 359)
        Me.lblJigyoshaCase3.Name = "lblJigyoshaCase3"
        Me.lblJigyoshaCase3.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase3.TabIndex = 722
        Me.lblJigyoshaCase3.Text = "類"
        '
        'lblJigyoshaCase2
        '
        Me.lblJigyoshaCase2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase2.Location = New System.Drawing.Point(4, 326)
        Me.lblJigyoshaCase2.Name = "lblJigyoshaCase2"
        Me.lblJigyoshaCase2.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase2.TabIndex = 721
        Me.lblJigyoshaCase2.Text = "種"
        '
        'lblJigyoshaCase1
        '
        Me.lblJigyoshaCase1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase1.Location = New System.Drawing.Point(4, 296)
        Me.lblJigyoshaCase1.Name = "lblJigyoshaCase1"
        Me.lblJigyoshaCase1.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase1.TabIndex = 720
        Me.lblJigyoshaCase1.Text = "２"
        '
        'lblTokureiKeisanTekiyo11
        '
        Me.lblTokureiKeisanTekiyo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo11.Location = New System.Drawing.Point(28, 832)
        Me.lblTokureiKeisanTekiyo11.Name = "lblTokureiKeisanTekiyo11"
        Me.lblTokureiKeisanTekiyo11.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo11.TabIndex = 719
        Me.lblTokureiKeisanTekiyo11.Text = "合"
        '
        'lblTokureiKeisanTekiyo10
        '
        Me.lblTokureiKeisanTekiyo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo10.Location = New System.Drawing.Point(28, 808)
        Me.lblTokureiKeisanTekiyo10.Name = "lblTokureiKeisanTekiyo10"
        Me.lblTokureiKeisanTekiyo10.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo10.TabIndex = 718
        Me.lblTokureiKeisanTekiyo10.Text = "場"
        '
        'lblTokureiKeisanTekiyo9
        '
        Me.lblTokureiKeisanTekiyo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo9.Location = New System.Drawing.Point(28, 784)
        Me.lblTokureiKeisanTekiyo9.Name = "lblTokureiKeisanTekiyo9"
        Me.lblTokureiKeisanTekiyo9.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo9.TabIndex = 717
        Me.lblTokureiKeisanTekiyo9.Text = "る"
        '
        'lblTokureiKeisanTekiyo8
        '
        Me.lblTokureiKeisanTekiyo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo8.Location = New System.Drawing.Point(28, 758)
        Me.lblTokureiKeisanTekiyo8.Name = "lblTokureiKeisanTekiyo8"
        Me.lblTokureiKeisanTekiyo8.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo8.TabIndex = 716
        Me.lblTokureiKeisanTekiyo8.Text = "す"
        '
        'lblTokureiKeisanTekiyo7
        '
        Me.lblTokureiKeisanTekiyo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo7.Location = New System.Drawing.Point(28, 732)
        Me.lblTokureiKeisanTekiyo7.Name = "lblTokureiKeisanTekiyo7"
        Me.lblTokureiKeisanTekiyo7.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo7.TabIndex = 715
        Me.lblTokureiKeisanTekiyo7.Text = "用"
        '
        'lblTokureiKeisanTekiyo6
        '
        Me.lblTokureiKeisanTekiyo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo6.Location = New System.Drawing.Point(28, 704)
        Me.lblTokureiKeisanTekiyo6.Name = "lblTokureiKeisanTekiyo6"
        Me.lblTokureiKeisanTekiyo6.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo6.TabIndex = 714
        Me.lblTokureiKeisanTekiyo6.Text = "適"
        '
        'lblTokureiKeisanTekiyo5
        '
        Me.lblTokureiKeisanTekiyo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo5.Location = New System.Drawing.Point(28, 680)
        Me.lblTokureiKeisanTekiyo5.Name = "lblTokureiKeisanTekiyo5"
        Me.lblTokureiKeisanTekiyo5.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo5.TabIndex = 713
        Me.lblTokureiKeisanTekiyo5.Text = "を"
        '
        'lblTokureiKeisanTekiyo4
        '
        Me.lblTokureiKeisanTekiyo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo4.Location = New System.Drawing.Point(28, 652)
        Me.lblTokureiKeisanTekiyo4.Name = "lblTokureiKeisanTekiyo4"
        Me.lblTokureiKeisanTekiyo4.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo4.TabIndex = 712
        Me.lblTokureiKeisanTekiyo4.Text = "算"
        '
        'lblTokureiKeisanTekiyo3
        '
        Me.lblTokureiKeisanTekiyo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo3.Location = New System.Drawing.Point(28, 626)
        Me.lblTokureiKeisanTekiyo3.Name = "lblTokureiKeisanTekiyo3"
        Me.lblTokureiKeisanTekiyo3.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo3.TabIndex = 711
        Me.lblTokureiKeisanTekiyo3.Text = "計"
        '
        'lblTokureiKeisanTekiyo2
        '
        Me.lblTokureiKeisanTekiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo2.Location = New System.Drawing.Point(28, 597)
        Me.lblTokureiKeisanTekiyo2.Name = "lblTokureiKeisanTekiyo2"
        Me.lblTokureiKeisanTekiyo2.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo2.TabIndex = 710
        Me.lblTokureiKeisanTekiyo2.Text = "例"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(24, 196)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 272)
        Me.JalnorexLine3.TabIndex = 709
        Me.JalnorexLine3.TabStop = False
        '
        'lblTokureiKeisanTekiyo1
        '
        Me.lblTokureiKeisanTekiyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo1.Location = New System.Drawing.Point(28, 570)
        Me.lblTokureiKeisanTekiyo1.Name = "lblTokureiKeisanTekiyo1"
        Me.lblTokureiKeisanTekiyo1.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo1.TabIndex = 708
        Me.lblTokureiKeisanTekiyo1.Text = "特"
        '
        'lbl2Shurui75Over1
        '
        Me.lbl2Shurui75Over1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl2Shurui75Over1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2Shurui75Over1.Location = New System.Drawing.Point(51, 642)
        Me.lbl2Shurui75Over1.Name = "lbl2Shurui75Over1"
        Me.lbl2Shurui75Over1.Size = New System.Drawing.Size(21, 171)
        Me.lbl2Shurui75Over1.TabIndex = 707
        Me.lbl2Shurui75Over1.Text = "２種類の事業で75％以上"
        '
        'lblKazeiUriagedakaSyohizeiKeisan
        '
        Me.lblKazeiUriagedakaSyohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriagedakaSyohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriagedakaSyohizeiKeisan.Location = New System.Drawing.Point(27, 226)
        Me.lblKazeiUriagedakaSyohizeiKeisan.Name = "lblKazeiUriagedakaSyohizeiKeisan"
        Me.lblKazeiUriagedakaSyohizeiKeisan.Size = New System.Drawing.Size(16, 224)
        Me.lblKazeiUriagedakaSyohizeiKeisan.TabIndex = 534
        Me.lblKazeiUriagedakaSyohizeiKeisan.Text = "課税売上高に係る消費税額の計算"
        '
        'txt5shuJigyoWariai
        '
        Me.txt5shuJigyoWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt5shuJigyoWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt5shuJigyoWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt5shuJigyoWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt5shuJigyoWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt5shuJigyoWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt5shuJigyoWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt5shuJigyoWariai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt5shuJigyoWariai.Location = New System.Drawing.Point(431, 437)
        Me.txt5shuJigyoWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txt5shuJigyoWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt5shuJigyoWariai.Name = "txt5shuJigyoWariai"
        Me.txt5shuJigyoWariai.ReadOnly = True
        Me.txt5shuJigyoWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt5shuJigyoWariai.Size = New System.Drawing.Size(90, 25)
        Me.txt5shuJigyoWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt5shuJigyoWariai.TabIndex = 16
        Me.txt5shuJigyoWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt5shuJigyoWariai.Value = Nothing
        '
        'txt4shuJigyoWariai
        '
        Me.txt4shuJigyoWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt4shuJigyoWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4shuJigyoWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt4shuJigyoWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt4shuJigyoWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt4shuJigyoWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4shuJigyoWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt4shuJigyoWariai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt4shuJigyoWariai.Location = New System.Drawing.Point(431, 398)
        Me.txt4shuJigyoWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txt4shuJigyoWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4shuJigyoWariai.Name = "txt4shuJigyoWariai"
        Me.txt4shuJigyoWariai.ReadOnly = True
        Me.txt4shuJigyoWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt4shuJigyoWariai.Size = New System.Drawing.Size(90, 25)
        Me.txt4shuJigyoWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt4shuJigyoWariai.TabIndex = 15
        Me.txt4shuJigyoWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt4shuJigyoWariai.Value = Nothing
        '
        'txt3shuJigyoWariai
        '
        Me.txt3shuJigyoWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt3shuJigyoWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3shuJigyoWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt3shuJigyoWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt3shuJigyoWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt3shuJigyoWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3shuJigyoWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt3shuJigyoWariai.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt3shuJigyoWariai.Location = New System.Drawing.Point(431, 360)
        Me.txt3shuJigyoWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txt3shuJigyoWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3shuJigyoWariai.Name = "txt3shuJigyoWariai"
        Me.txt3shuJigyoWariai.ReadOnly = True
        Me.txt3shuJigyoWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt3shuJigyoWariai.Size = New System.Drawing.Size(90, 25)
        Me.txt3shuJigyoWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt3shuJigyoWariai.TabIndex = 14
        Me.txt3shuJigyoWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txt3shuJigyoWariai.Value = Nothing
        '
        'txt2shuJigyoWariai
        '
        Me.txt2shuJigyoWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt2shuJigyoWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
