Partial Public Class frmShzKanpuMeisaiKojin
    Inherits frmShzTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKoteiShisanTitle
        '
        Me.lblKoteiShisanTitle.Text = "(3) 主な固定資産等の取得（1件当たりの取引金額が100万円以上の取引を上位5番目まで記載してください。）"
        '
        'lblTanaoroshiTitle
        '
        Me.lblTanaoroshiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanaoroshiTitle.Location = New System.Drawing.Point(1, 640)
        Me.lblTanaoroshiTitle.Name = "lblTanaoroshiTitle"
        Me.lblTanaoroshiTitle.Size = New System.Drawing.Size(783, 16)
        Me.lblTanaoroshiTitle.TabIndex = 1564
        Me.lblTanaoroshiTitle.Text = "(2) 主な棚卸資産・原材料等の取得（取引金額が100万円以上の取引先を上位5番目まで記載してください。）"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBottomAndRightBottom
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(7, 259)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(824, 5)
        Me.JalnorexLine21.TabIndex = 34
        Me.JalnorexLine21.TabStop = False
        '
        'lblICalc
        '
        Me.lblICalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblICalc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblICalc.IsEllipse = True
        Me.lblICalc.Location = New System.Drawing.Point(656, 71)
        Me.lblICalc.Name = "lblICalc"
        Me.lblICalc.Size = New System.Drawing.Size(19, 19)
        Me.lblICalc.TabIndex = 222
        Me.lblICalc.TabStop = False
        Me.lblICalc.Text = "イ"
        Me.lblICalc.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblRoCalc
        '
        Me.lblRoCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRoCalc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRoCalc.IsEllipse = True
        Me.lblRoCalc.Location = New System.Drawing.Point(704, 71)
        Me.lblRoCalc.Name = "lblRoCalc"
        Me.lblRoCalc.Size = New System.Drawing.Size(19, 19)
        Me.lblRoCalc.TabIndex = 223
        Me.lblRoCalc.TabStop = False
        Me.lblRoCalc.Text = "ロ"
        Me.lblRoCalc.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblCalc
        '
        Me.lblCalc.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCalc.Location = New System.Drawing.Point(642, 72)
        Me.lblCalc.Name = "lblCalc"
        Me.lblCalc.Size = New System.Drawing.Size(106, 16)
        Me.lblCalc.TabIndex = 66
        Me.lblCalc.Text = "(　　－　　)"
        '
        'RoTransparentLabel
        '
        Me.RoTransparentLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RoTransparentLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RoTransparentLabel.IsEllipse = True
        Me.RoTransparentLabel.Location = New System.Drawing.Point(457, 71)
        Me.RoTransparentLabel.Name = "lblRo"
        Me.RoTransparentLabel.Size = New System.Drawing.Size(19, 19)
        Me.RoTransparentLabel.TabIndex = 222
        Me.RoTransparentLabel.TabStop = False
        Me.RoTransparentLabel.Text = "ロ"
        Me.RoTransparentLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ITransparentLabel
        '
        Me.ITransparentLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ITransparentLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ITransparentLabel.IsEllipse = True
        Me.ITransparentLabel.Location = New System.Drawing.Point(272, 71)
        Me.ITransparentLabel.Name = "lblI"
        Me.ITransparentLabel.Size = New System.Drawing.Size(19, 19)
        Me.ITransparentLabel.TabIndex = 221
        Me.ITransparentLabel.TabStop = False
        Me.ITransparentLabel.Text = "イ"
        Me.ITransparentLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtShotoku
        '
        Me.txtShotoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotoku.Location = New System.Drawing.Point(14, 414)
        Me.txtShotoku.MaxLength = 6
        Me.txtShotoku.Multiline = True
        Me.txtShotoku.Name = "txtShotoku"
        Me.txtShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotoku.Size = New System.Drawing.Size(21, 50)
        Me.txtShotoku.TabIndex = 23
        '
        'lblShotoku
        '
        appearance138.TextHAlignAsString = "Center"
        Me.lblShotoku.Appearance = appearance138
        Me.lblShotoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku.Location = New System.Drawing.Point(10, 470)
        Me.lblShotoku.Name = "lblShotoku"
        Me.lblShotoku.Size = New System.Drawing.Size(28, 31)
        Me.lblShotoku.TabIndex = 201
        Me.lblShotoku.Text = "所得"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftBottomAndRightBottom
        Me.JalnorexLine1.Location = New System.Drawing.Point(8, 384)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(32, 157)
        Me.JalnorexLine1.TabIndex = 200
        Me.JalnorexLine1.TabStop = False
        '
        'txtTokushuJijo
        '
        Me.txtTokushuJijo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokushuJijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTokushuJijo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokushuJijo.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtTokushuJijo.IsScaleChanging = False
        Me.txtTokushuJijo.Location = New System.Drawing.Point(11, 1321)
        Me.txtTokushuJijo.MaxLength = 80
        Me.txtTokushuJijo.MaxRow = 4
        Me.txtTokushuJijo.Name = "txtTokushuJijo"
        Me.txtTokushuJijo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTokushuJijo.Size = New System.Drawing.Size(649, 71)
        Me.txtTokushuJijo.TabIndex = 42
        Me.txtTokushuJijo.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtKazeiShiiredaka12
        '
        Me.txtKazeiShiiredaka12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka12.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiiredaka12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka12.Location = New System.Drawing.Point(653, 551)
        Me.txtKazeiShiiredaka12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka12.Name = "txtKazeiShiiredaka12"
        Me.txtKazeiShiiredaka12.ReadOnly = True
        Me.txtKazeiShiiredaka12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiiredaka12.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka12.TabIndex = 36
        Me.txtKazeiShiiredaka12.TabStop = False
        Me.txtKazeiShiiredaka12.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiiredaka12.Value = Nothing
        '
        'txtKazeiShiiredaka11
        '
        Me.txtKazeiShiiredaka11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka11.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiiredaka11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka11.Location = New System.Drawing.Point(653, 509)
        Me.txtKazeiShiiredaka11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka11.Name = "txtKazeiShiiredaka11"
        Me.txtKazeiShiiredaka11.ReadOnly = True
        Me.txtKazeiShiiredaka11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiiredaka11.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka11.TabIndex = 35
        Me.txtKazeiShiiredaka11.TabStop = False
        Me.txtKazeiShiiredaka11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiiredaka11.Value = Nothing
        '
        'txtKazeiShiireIgai11
        '
        Me.txtKazeiShiireIgai11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireIgai11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai11.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireIgai11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai11.Location = New System.Drawing.Point(465, 509)
        Me.txtKazeiShiireIgai11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai11.Name = "txtKazeiShiireIgai11"
        Me.txtKazeiShiireIgai11.ReadOnly = True
        Me.txtKazeiShiireIgai11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireIgai11.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai11.TabIndex = 34
        Me.txtKazeiShiireIgai11.TabStop = False
        Me.txtKazeiShiireIgai11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireIgai11.Value = Nothing
        '
        'txtKessangaku11
        '
        Me.txtKessangaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessangaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku11.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKessangaku11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessangaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKessangaku11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKessangaku11.Location = New System.Drawing.Point(277, 509)
        Me.txtKessangaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku11.Name = "txtKessangaku11"
        Me.txtKessangaku11.ReadOnly = True
        Me.txtKessangaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessangaku11.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku11.TabIndex = 33
        Me.txtKessangaku11.TabStop = False
        Me.txtKessangaku11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKessangaku11.Value = Nothing
        '
        'txtKazeiShiiredaka13
        '
        Me.txtKazeiShiiredaka13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka13.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiiredaka13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiiredaka13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiiredaka13.Location = New System.Drawing.Point(653, 594)
        Me.txtKazeiShiiredaka13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka13.Name = "txtKazeiShiiredaka13"
        Me.txtKazeiShiiredaka13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiiredaka13.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka13.TabIndex = 37
        Me.txtKazeiShiiredaka13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiiredaka13.Value = Nothing
        '
        'txtKazeiShiiredaka10
        '
        Me.txtKazeiShiiredaka10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka10.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiiredaka10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka10.Location = New System.Drawing.Point(653, 471)
        Me.txtKazeiShiiredaka10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka10.Name = "txtKazeiShiiredaka10"
        Me.txtKazeiShiiredaka10.ReadOnly = True
        Me.txtKazeiShiiredaka10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiiredaka10.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka10.TabIndex = 32
        Me.txtKazeiShiiredaka10.TabStop = False
        Me.txtKazeiShiiredaka10.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiiredaka10.Value = Nothing
        '
        'txtKazeiShiireIgai10
        '
        Me.txtKazeiShiireIgai10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai10.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireIgai10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai10.Location = New System.Drawing.Point(465, 471)
        Me.txtKazeiShiireIgai10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai10.Name = "txtKazeiShiireIgai10"
        Me.txtKazeiShiireIgai10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireIgai10.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai10.TabIndex = 31
        Me.txtKazeiShiireIgai10.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireIgai10.Value = Nothing
        '
        'txtKessangaku10
        '
        Me.txtKessangaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku10.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKessangaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku10.Location = New System.Drawing.Point(277, 471)
        Me.txtKessangaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku10.Name = "txtKessangaku10"
        Me.txtKessangaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessangaku10.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku10.TabIndex = 30
        Me.txtKessangaku10.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKessangaku10.Value = Nothing
        '
        'txtKazeiShiiredaka9
        '
        Me.txtKazeiShiiredaka9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka9.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiiredaka9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka9.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka9.Location = New System.Drawing.Point(653, 432)
        Me.txtKazeiShiiredaka9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka9.Name = "txtKazeiShiiredaka9"
        Me.txtKazeiShiiredaka9.ReadOnly = True
        Me.txtKazeiShiiredaka9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiiredaka9.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka9.TabIndex = 29
        Me.txtKazeiShiiredaka9.TabStop = False
        Me.txtKazeiShiiredaka9.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiiredaka9.Value = Nothing
        '
        'txtKazeiShiireIgai9
        '
        Me.txtKazeiShiireIgai9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai9.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireIgai9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai9.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai9.Location = New System.Drawing.Point(465, 432)
        Me.txtKazeiShiireIgai9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai9.Name = "txtKazeiShiireIgai9"
        Me.txtKazeiShiireIgai9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireIgai9.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai9.TabIndex = 28
        Me.txtKazeiShiireIgai9.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireIgai9.Value = Nothing
        '
        'txtKessangaku9
        '
        Me.txtKessangaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku9.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKessangaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku9.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku9.Location = New System.Drawing.Point(277, 432)
        Me.txtKessangaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku9.Name = "txtKessangaku9"
        Me.txtKessangaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessangaku9.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku9.TabIndex = 27
        Me.txtKessangaku9.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKessangaku9.Value = Nothing
        '
        'txtKazeiShiiredaka8
        '
        Me.txtKazeiShiiredaka8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka8.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiiredaka8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka8.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka8.Location = New System.Drawing.Point(653, 391)
        Me.txtKazeiShiiredaka8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka8.Name = "txtKazeiShiiredaka8"
        Me.txtKazeiShiiredaka8.ReadOnly = True
    End Sub


End Class
