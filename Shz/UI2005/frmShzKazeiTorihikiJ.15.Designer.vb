Partial Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '         変更するには、Windows フォーム デザイナーを使用して行ってください。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        '開発環境で設定した各コントロールの初期値


        Dim JalnorexNumericEditor1_Initialize As System.Int32() = New System.Int32() {0, 0, 0, 0}
        Dim JalnorexNumericEditor1_MaxValue As System.Int32() = New System.Int32() {276447231, 23283, 0, 0}
        Dim JalnorexNumericEditor1_MinValue As System.Int32() = New System.Int32() {276447231, 23283, 0, -2147483648}
        Dim JalnorexNumericEditor1_Shortcuts_Keys As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim JalnorexNumericEditor1_Shortcuts_ShortcutActions As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}

        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.RowNumberLabel1.Appearance = Appearance2
        Me.RowNumberLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel1.Location = New System.Drawing.Point(184, -2)
        Me.RowNumberLabel1.Name = "RowNumberLabel1"
        Me.RowNumberLabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel1.Size = New System.Drawing.Size(34, 40)
        Me.RowNumberLabel1.TabIndex = 850
        Me.RowNumberLabel1.Text = "①"
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblUriageKingaku.Appearance = Appearance3
        Me.lblUriageKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUriageKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUriageKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageKingaku.Location = New System.Drawing.Point(4, -2)
        Me.lblUriageKingaku.Name = "lblUriageKingaku"
        Me.lblUriageKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUriageKingaku.Size = New System.Drawing.Size(181, 40)
        Me.lblUriageKingaku.TabIndex = 839
        Me.lblUriageKingaku.Text = "    売 上（収入）金 額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    （雑 収 入 を 含 む）"
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblUriageGenka.Appearance = Appearance4
        Me.lblUriageGenka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUriageGenka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUriageGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageGenka.Location = New System.Drawing.Point(4, 37)
        Me.lblUriageGenka.Name = "lblUriageGenka"
        Me.lblUriageGenka.Size = New System.Drawing.Size(32, 121)
        Me.lblUriageGenka.TabIndex = 838
        Me.lblUriageGenka.Text = "売上原価"
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine50.Location = New System.Drawing.Point(184, 661)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine50.TabIndex = 992
        Me.JalnorexLine50.TabStop = False
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine49.Location = New System.Drawing.Point(184, 517)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine49.TabIndex = 997
        Me.JalnorexLine49.TabStop = False
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine48.Location = New System.Drawing.Point(184, 541)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine48.TabIndex = 997
        Me.JalnorexLine48.TabStop = False
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine47.Location = New System.Drawing.Point(184, 565)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine47.TabIndex = 996
        Me.JalnorexLine47.TabStop = False
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine46.Location = New System.Drawing.Point(184, 589)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine46.TabIndex = 995
        Me.JalnorexLine46.TabStop = False
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine45.Location = New System.Drawing.Point(184, 613)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine45.TabIndex = 994
        Me.JalnorexLine45.TabStop = False
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine44.Location = New System.Drawing.Point(184, 637)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine44.TabIndex = 993
        Me.JalnorexLine44.TabStop = False
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine43.Location = New System.Drawing.Point(184, 685)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine43.TabIndex = 992
        Me.JalnorexLine43.TabStop = False
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine42.Location = New System.Drawing.Point(184, 709)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine42.TabIndex = 991
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine41.Location = New System.Drawing.Point(184, 493)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine41.TabIndex = 990
        Me.JalnorexLine41.TabStop = False
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Width006
        Me.JalnorexLine30.Location = New System.Drawing.Point(544, 40)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine30.TabIndex = 912
        Me.JalnorexLine30.TabStop = False
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine6.Location = New System.Drawing.Point(543, 37)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine6.TabIndex = 876
        Me.JalnorexLine6.TabStop = False
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine40.Location = New System.Drawing.Point(3, -2)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(705, 784)
        Me.JalnorexLine40.TabIndex = 838
        Me.JalnorexLine40.TabStop = False
        Me.JalnorexPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine151)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine155)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine152)
        Me.JalnorexPanel1.Controls.Add(Me.txtSasihikiKingaku2A)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine157)
        Me.JalnorexPanel1.Controls.Add(Me.NumberLabel)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine56)
        Me.JalnorexPanel1.Controls.Add(Me.lblSasihikiKingaku2)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine161)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(48, 485)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(712, 35)
        Me.JalnorexPanel1.TabIndex = 1192
        '
        'JalnorexLine151
        '
        Me.JalnorexLine151.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine151.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine151.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Width006
        Me.JalnorexLine151.Location = New System.Drawing.Point(544, 4)
        Me.JalnorexLine151.Name = "JalnorexLine151"
        Me.JalnorexLine151.Size = New System.Drawing.Size(160, 23)
        Me.JalnorexLine151.TabIndex = 1190
        Me.JalnorexLine151.TabStop = False
        '
        'JalnorexLine155
        '
        Me.JalnorexLine155.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine155.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine155.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine155.Location = New System.Drawing.Point(543, 3)
        Me.JalnorexLine155.Name = "JalnorexLine155"
        Me.JalnorexLine155.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine155.TabIndex = 1184
        Me.JalnorexLine155.TabStop = False
        '
        'JalnorexLine152
        '
        Me.JalnorexLine152.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine152.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine152.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Width006
        Me.JalnorexLine152.Location = New System.Drawing.Point(382, 4)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(160, 23)
        Me.JalnorexLine152.TabIndex = 1189
        Me.JalnorexLine152.TabStop = False
        '
        'txtSasihikiKingaku2A
        '
        Me.txtSasihikiKingaku2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiKingaku2A.CalculateValue = New Decimal(JalnorexNumericEditor1_Initialize)
        Me.txtSasihikiKingaku2A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSasihikiKingaku2A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiKingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiKingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiKingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikiKingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiKingaku2A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSasihikiKingaku2A.Location = New System.Drawing.Point(219, 5)
        Me.txtSasihikiKingaku2A.MaxValue = New Decimal(JalnorexNumericEditor1_MaxValue)
        Me.txtSasihikiKingaku2A.MinValue = New Decimal(JalnorexNumericEditor1_MinValue)
        Me.txtSasihikiKingaku2A.Name = "txtSasihikiKingaku2A"
        Me.txtSasihikiKingaku2A.ReadOnly = True
        Me.txtSasihikiKingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(JalnorexNumericEditor1_Shortcuts_Keys, JalnorexNumericEditor1_Shortcuts_ShortcutActions)
        Me.txtSasihikiKingaku2A.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikiKingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiKingaku2A.TabIndex = 1186
        Me.txtSasihikiKingaku2A.TabStop = False
        Me.txtSasihikiKingaku2A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSasihikiKingaku2A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSasihikiKingaku2A.Value = Nothing
        '
        'JalnorexLine157
        '
        Me.JalnorexLine157.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine157.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine157.Location = New System.Drawing.Point(217, 3)
        Me.JalnorexLine157.Name = "JalnorexLine157"
        Me.JalnorexLine157.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine157.TabIndex = 1182
        Me.JalnorexLine157.TabStop = False
        '
        'NumberLabel
        '
        Me.NumberLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumberLabel.IsEllipse = True
        Me.NumberLabel.Location = New System.Drawing.Point(194, 9)
        Me.NumberLabel.Name = "NumberLabel"
        Me.NumberLabel.Size = New System.Drawing.Size(14, 14)
        Me.NumberLabel.TabIndex = 1015
        Me.NumberLabel.TabStop = False
        Me.NumberLabel.Text = "33"
        Me.NumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine56.Location = New System.Drawing.Point(184, 3)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine56.TabIndex = 1016
        Me.JalnorexLine56.TabStop = False
        '
        'lblSasihikiKingaku2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSasihikiKingaku2.Appearance = Appearance5
        Me.lblSasihikiKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikiKingaku2.JustifyFull = True
        Me.lblSasihikiKingaku2.Location = New System.Drawing.Point(11, 7)
        Me.lblSasihikiKingaku2.Name = "lblSasihikiKingaku2"
        Me.lblSasihikiKingaku2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSasihikiKingaku2.Size = New System.Drawing.Size(166, 20)
        Me.lblSasihikiKingaku2.TabIndex = 1014
        Me.lblSasihikiKingaku2.Text = "差　引　金　額"
        '
        'JalnorexLine161
        '
        Me.JalnorexLine161.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine161.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine161.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Height006
        Me.JalnorexLine161.LineWidth = 2
        Me.JalnorexLine161.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine161.Name = "JalnorexLine161"
        Me.JalnorexLine161.Size = New System.Drawing.Size(705, 27)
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
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance1
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 58
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
        Me.lblKoteiGuide.TabIndex = 0
        '
        'frmShzKazeiTorihikiJ
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlKazeiTorihikiJ)
        Me.Controls.Add(Me.JalnorexPanel2)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Controls.Add(Me.lblJigyoSyotoku)
        Me.Controls.Add(Me.lblKazeiTorihikiJ)
        Me.Name = "frmShzKazeiTorihikiJ"
        Me.Controls.SetChildIndex(Me.lblKazeiTorihikiJ, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoSyotoku, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.pnlKazeiTorihikiJ, 0)
        Me.JalnorexPanel2.ResumeLayout(False)
        Me.pnlKazeiTorihikiJ.ResumeLayout(False)
        Me.pnlKazeiTorihikiJ.PerformLayout()
        CType(Me.txtKamokuName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamokuName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamokuName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamokuName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuryoTinginC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSongaiHokenryoB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSettaiKosaihiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokokuSendenhiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeihiTotalC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeihiTotalB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeihiTotalA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZappiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZappiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZappiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamoku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasidaorekinB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasidaorekinA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRisiWaribikiryoB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRisiWaribikiryoA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTidaiYatinC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTidaiYatinB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTidaiYatinA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGaityuKotinC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGaityuKotinB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGaityuKotinA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenkasyokyakuhiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenkasyokyakuhiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukuriKoseihiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukuriKoseihiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukuriKoseihiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuryoTinginA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyomohinhiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyomohinhiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuzenhiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuzenhiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuryoTinginB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSongaiHokenryoA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSettaiKosaihiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSettaiKosaihiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokokuSendenhiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokokuSendenhiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsusinhiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsusinhiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsusinhiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRyohiKotsuhiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRyohiKotsuhiB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRyohiKotsuhiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSuidoKonetsuhiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSuidoKonetsuhiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNidukuriUntinC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNidukuriUntinB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNidukuriUntinA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeikokaC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeikokaB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeikokaA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSasihikiKingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSasihikiGenkaA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuTanaA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageGenkaShoKeiA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSiireKingakuB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSiireKingakuA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSiireKingakuC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKishuTanaA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKingakuC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKingakuB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKingakuA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.txtSasihikiKingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
