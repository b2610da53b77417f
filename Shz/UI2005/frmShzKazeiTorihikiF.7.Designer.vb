Partial Class frmShzKazeiTorihikiF
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Location = New System.Drawing.Point(217, 77)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine3.TabIndex = 872
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxFillCenter
        Me.JalnorexLine1.Location = New System.Drawing.Point(217, 38)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine1.TabIndex = 871
        Me.JalnorexLine1.TabStop = False
        '
        'lblEnC
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Top"
        Me.lblEnC.Appearance = Appearance1
        Me.lblEnC.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEnC.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEnC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnC.Location = New System.Drawing.Point(543, -1)
        Me.lblEnC.Name = "lblEnC"
        Me.lblEnC.Size = New System.Drawing.Size(164, 40)
        Me.lblEnC.TabIndex = 862
        Me.lblEnC.Text = "円"
        '
        'lblEnB
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblEnB.Appearance = Appearance2
        Me.lblEnB.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEnB.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEnB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnB.Location = New System.Drawing.Point(380, -1)
        Me.lblEnB.Name = "lblEnB"
        Me.lblEnB.Size = New System.Drawing.Size(164, 40)
        Me.lblEnB.TabIndex = 861
        Me.lblEnB.Text = "円"
        '
        'lblEnA
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Top"
        Me.lblEnA.Appearance = Appearance3
        Me.lblEnA.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEnA.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEnA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEnA.Location = New System.Drawing.Point(217, -1)
        Me.lblEnA.Name = "lblEnA"
        Me.lblEnA.Size = New System.Drawing.Size(164, 40)
        Me.lblEnA.TabIndex = 860
        Me.lblEnA.Text = "円"
        '
        'ItemNumberLabel7
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel7.Appearance = Appearance4
        Me.ItemNumberLabel7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel7.Location = New System.Drawing.Point(184, 234)
        Me.ItemNumberLabel7.Name = "ItemNumberLabel7"
        Me.ItemNumberLabel7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel7.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel7.TabIndex = 857
        Me.ItemNumberLabel7.Text = "⑦"
        '
        'ItemNumberLabel6
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel6.Appearance = Appearance5
        Me.ItemNumberLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel6.Location = New System.Drawing.Point(184, 195)
        Me.ItemNumberLabel6.Name = "ItemNumberLabel6"
        Me.ItemNumberLabel6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel6.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel6.TabIndex = 856
        Me.ItemNumberLabel6.Text = "⑥"
        '
        'ItemNumberLabel5
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel5.Appearance = Appearance6
        Me.ItemNumberLabel5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel5.Location = New System.Drawing.Point(184, 156)
        Me.ItemNumberLabel5.Name = "ItemNumberLabel5"
        Me.ItemNumberLabel5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel5.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel5.TabIndex = 855
        Me.ItemNumberLabel5.Text = "⑤"
        '
        'ItemNumberLabel4
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel4.Appearance = Appearance7
        Me.ItemNumberLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel4.Location = New System.Drawing.Point(184, 116)
        Me.ItemNumberLabel4.Name = "ItemNumberLabel4"
        Me.ItemNumberLabel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel4.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel4.TabIndex = 853
        Me.ItemNumberLabel4.Text = "④"
        '
        'ItemNumberLabel3
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel3.Appearance = Appearance8
        Me.ItemNumberLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel3.Location = New System.Drawing.Point(184, 77)
        Me.ItemNumberLabel3.Name = "ItemNumberLabel3"
        Me.ItemNumberLabel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel3.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel3.TabIndex = 852
        Me.ItemNumberLabel3.Text = "③"
        '
        'ItemNumberLabel2
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel2.Appearance = Appearance9
        Me.ItemNumberLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel2.Location = New System.Drawing.Point(184, 38)
        Me.ItemNumberLabel2.Name = "ItemNumberLabel2"
        Me.ItemNumberLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel2.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel2.TabIndex = 851
        Me.ItemNumberLabel2.Text = "②"
        '
        'ItemNumberLabel1
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel1.Appearance = Appearance10
        Me.ItemNumberLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel1.Location = New System.Drawing.Point(184, -1)
        Me.ItemNumberLabel1.Name = "ItemNumberLabel1"
        Me.ItemNumberLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel1.Size = New System.Drawing.Size(34, 40)
        Me.ItemNumberLabel1.TabIndex = 850
        Me.ItemNumberLabel1.Text = "①"
        '
        'lblShunyuTotal
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblShunyuTotal.Appearance = Appearance11
        Me.lblShunyuTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuTotal.Location = New System.Drawing.Point(35, 116)
        Me.lblShunyuTotal.Name = "lblShunyuTotal"
        Me.lblShunyuTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShunyuTotal.Size = New System.Drawing.Size(150, 40)
        Me.lblShunyuTotal.TabIndex = 849
        Me.lblShunyuTotal.Text = "計"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxFillCenter
        Me.JalnorexLine11.Location = New System.Drawing.Point(3, -2)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(705, 549)
        Me.JalnorexLine11.TabIndex = 1238
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexPanel1.Controls.Add(Me.ItemNumberLabel15)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine151)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine155)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine152)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine156)
        Me.JalnorexPanel1.Controls.Add(Me.txtSasihikiKingaku2A)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine157)
        Me.JalnorexPanel1.Controls.Add(Me.lblSasihikiKingaku)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine161)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(48, 458)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(712, 57)
        Me.JalnorexPanel1.TabIndex = 1193
        '
        'ItemNumberLabel15
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel15.Appearance = Appearance12
        Me.ItemNumberLabel15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemNumberLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel15.Location = New System.Drawing.Point(184, 3)
        Me.ItemNumberLabel15.Name = "ItemNumberLabel15"
        Me.ItemNumberLabel15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ItemNumberLabel15.Size = New System.Drawing.Size(34, 52)
        Me.ItemNumberLabel15.TabIndex = 1191
        Me.ItemNumberLabel15.Text = "⑮"
        '
        'JalnorexLine151
        '
        Me.JalnorexLine151.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine151.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine151.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxNoFill
        Me.JalnorexLine151.Location = New System.Drawing.Point(544, 6)
        Me.JalnorexLine151.Name = "JalnorexLine151"
        Me.JalnorexLine151.Size = New System.Drawing.Size(160, 46)
        Me.JalnorexLine151.TabIndex = 1190
        Me.JalnorexLine151.TabStop = False
        '
        'JalnorexLine155
        '
        Me.JalnorexLine155.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine155.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine155.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxFillCenter
        Me.JalnorexLine155.Location = New System.Drawing.Point(543, 3)
        Me.JalnorexLine155.Name = "JalnorexLine155"
        Me.JalnorexLine155.Size = New System.Drawing.Size(164, 52)
        Me.JalnorexLine155.TabIndex = 1184
        Me.JalnorexLine155.TabStop = False
        '
        'JalnorexLine152
        '
        Me.JalnorexLine152.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine152.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine152.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxNoFill
        Me.JalnorexLine152.Location = New System.Drawing.Point(382, 6)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(160, 46)
        Me.JalnorexLine152.TabIndex = 1189
        Me.JalnorexLine152.TabStop = False
        '
        'JalnorexLine156
        '
        Me.JalnorexLine156.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine156.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine156.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxFillCenter
        Me.JalnorexLine156.Location = New System.Drawing.Point(380, 3)
        Me.JalnorexLine156.Name = "JalnorexLine156"
        Me.JalnorexLine156.Size = New System.Drawing.Size(164, 52)
        Me.JalnorexLine156.TabIndex = 1183
        Me.JalnorexLine156.TabStop = False
        '
        'txtSasihikiKingaku2A
        '
        Me.txtSasihikiKingaku2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiKingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSasihikiKingaku2A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSasihikiKingaku2A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiKingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiKingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiKingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikiKingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiKingaku2A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSasihikiKingaku2A.Location = New System.Drawing.Point(219, 19)
        Me.txtSasihikiKingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSasihikiKingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSasihikiKingaku2A.Name = "txtSasihikiKingaku2A"
        Me.txtSasihikiKingaku2A.ReadOnly = True
        Me.txtSasihikiKingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikiKingaku2A.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikiKingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiKingaku2A.TabIndex = 1186
        Me.txtSasihikiKingaku2A.TabStop = False
        Me.txtSasihikiKingaku2A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikiKingaku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikiKingaku2A.Value = Nothing
        '
        'JalnorexLine157
        '
        Me.JalnorexLine157.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine157.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxFillCenter
        Me.JalnorexLine157.Location = New System.Drawing.Point(217, 3)
        Me.JalnorexLine157.Name = "JalnorexLine157"
        Me.JalnorexLine157.Size = New System.Drawing.Size(164, 52)
        Me.JalnorexLine157.TabIndex = 1182
        Me.JalnorexLine157.TabStop = False
        '
        'lblSasihikiKingaku
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblSasihikiKingaku.Appearance = Appearance13
        Me.lblSasihikiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikiKingaku.JustifyFull = True
        Me.lblSasihikiKingaku.Location = New System.Drawing.Point(11, 17)
        Me.lblSasihikiKingaku.Name = "lblSasihikiKingaku"
        Me.lblSasihikiKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSasihikiKingaku.Size = New System.Drawing.Size(166, 26)
        Me.lblSasihikiKingaku.TabIndex = 1014
        Me.lblSasihikiKingaku.Text = "差　 引　金　 額"
        '
        'JalnorexLine161
        '
        Me.JalnorexLine161.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine161.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine161.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxFillCenter
        Me.JalnorexLine161.LineWidth = 2
        Me.JalnorexLine161.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine161.Name = "JalnorexLine161"
        Me.JalnorexLine161.Size = New System.Drawing.Size(705, 54)
        Me.JalnorexLine161.TabIndex = 837
        Me.JalnorexLine161.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance14
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 26
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
        Me.lblKoteiGuide.TabIndex = 0
        '
        'frmShzKazeiTorihikiF
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlKazeiTorihikiN)
        Me.Controls.Add(Me.JalnorexPanel2)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Controls.Add(Me.lblFudosanSyotoku)
        Me.Controls.Add(Me.lblKazeiTorihikiF)
        Me.Name = "frmShzKazeiTorihikiF"
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblKazeiTorihikiF, 0)
        Me.Controls.SetChildIndex(Me.lblFudosanSyotoku, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.pnlKazeiTorihikiN, 0)
        Me.JalnorexPanel2.ResumeLayout(False)
        Me.pnlKazeiTorihikiN.ResumeLayout(False)
        Me.pnlKazeiTorihikiN.PerformLayout()
        CType(Me.txtKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoKeihiTotalC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoKeihiTotalB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHitsuyoKeihiTotalA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTidaiYatinC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTidaiYatinB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTidaiYatinA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenkasyokyakuhiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenkasyokyakuhiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSongaiHokenryoB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSongaiHokenryoA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuzenhiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuzenhiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotakeihiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotakeihiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotakeihiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuryoTinginC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuryoTinginB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuryoTinginA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariirekinRisiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariirekinRisiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeikokaC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeikokaB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeikokaA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuTotalC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuTotalB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuTotalA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKosinryoB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKosinryoC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKosinryoA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTintairyoC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTintairyoB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTintairyoA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.txtSasihikiKingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
