Partial Class frmShzShireKojoMeisaiHojin
    Inherits frmShzTreePageBase


    '''<summary>
    '''設計サポートに必要なメソッドです。このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLabel14
        '
        Me.JalnorexLabel14.Name = "JalnorexLabel14"
        Me.JalnorexLabel14.Size = New System.Drawing.Size(185, 54)
        Me.JalnorexLabel14.TabIndex = 1322
        '
        'JalnorexLabel15
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.JalnorexLabel15.Appearance = Appearance21
        Me.JalnorexLabel15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel15.Location = New System.Drawing.Point(257, 275)
        Me.JalnorexLabel15.Name = "JalnorexLabel15"
        Me.JalnorexLabel15.Size = New System.Drawing.Size(185, 54)
        Me.JalnorexLabel15.TabIndex = 1321
        '
        'JalnorexLabel16
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.JalnorexLabel16.Appearance = Appearance22
        Me.JalnorexLabel16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel16.Location = New System.Drawing.Point(1, 275)
        Me.JalnorexLabel16.Name = "JalnorexLabel16"
        Me.JalnorexLabel16.Size = New System.Drawing.Size(258, 54)
        Me.JalnorexLabel16.TabIndex = 1320
        Me.JalnorexLabel16.Text = "区　　分"
        '
        'lblKojoTorihikiKingaku1
        '
        Me.lblKojoTorihikiKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTorihikiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTorihikiKingaku1.JustifyFull = True
        Me.lblKojoTorihikiKingaku1.Location = New System.Drawing.Point(634, 62)
        Me.lblKojoTorihikiKingaku1.Name = "lblKojoTorihikiKingaku1"
        Me.lblKojoTorihikiKingaku1.Size = New System.Drawing.Size(168, 16)
        Me.lblKojoTorihikiKingaku1.TabIndex = 1316
        Me.lblKojoTorihikiKingaku1.Text = "控除対象取引金額"
        '
        'lblKojoTaishogaiKingaku1
        '
        Me.lblKojoTaishogaiKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishogaiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishogaiKingaku1.JustifyFull = True
        Me.lblKojoTaishogaiKingaku1.Location = New System.Drawing.Point(449, 61)
        Me.lblKojoTaishogaiKingaku1.Name = "lblKojoTaishogaiKingaku1"
        Me.lblKojoTaishogaiKingaku1.Size = New System.Drawing.Size(168, 16)
        Me.lblKojoTaishogaiKingaku1.TabIndex = 1315
        Me.lblKojoTaishogaiKingaku1.Text = "控除対象外金額"
        '
        'lblHidarinouchi1
        '
        Me.lblHidarinouchi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHidarinouchi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHidarinouchi1.Location = New System.Drawing.Point(466, 29)
        Me.lblHidarinouchi1.Name = "lblHidarinouchi1"
        Me.lblHidarinouchi1.Size = New System.Drawing.Size(72, 16)
        Me.lblHidarinouchi1.TabIndex = 1314
        Me.lblHidarinouchi1.Text = "左のうち"
        '
        'lblKessangaku
        '
        Me.lblKessangaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessangaku.JustifyFull = True
        Me.lblKessangaku.Location = New System.Drawing.Point(278, 45)
        Me.lblKessangaku.Name = "lblKessangaku"
        Me.lblKessangaku.Size = New System.Drawing.Size(149, 14)
        Me.lblKessangaku.TabIndex = 1313
        Me.lblKessangaku.Text = "決算額"
        '
        'lblMaruRo2
        '
        Me.lblMaruRo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruRo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruRo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruRo2.IsEllipse = True
        Me.lblMaruRo2.Location = New System.Drawing.Point(683, 30)
        Me.lblMaruRo2.Name = "lblMaruRo2"
        Me.lblMaruRo2.Size = New System.Drawing.Size(14, 14)
        Me.lblMaruRo2.TabIndex = 1311
        Me.lblMaruRo2.TabStop = False
        Me.lblMaruRo2.Text = "ロ"
        Me.lblMaruRo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaruI2
        '
        Me.lblMaruI2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI2.IsEllipse = True
        Me.lblMaruI2.Location = New System.Drawing.Point(651, 30)
        Me.lblMaruI2.Name = "lblMaruI2"
        Me.lblMaruI2.Size = New System.Drawing.Size(14, 14)
        Me.lblMaruI2.TabIndex = 1310
        Me.lblMaruI2.TabStop = False
        Me.lblMaruI2.Text = "イ"
        Me.lblMaruI2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKakko1
        '
        Me.lblKakko1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakko1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakko1.Location = New System.Drawing.Point(635, 30)
        Me.lblKakko1.Name = "lblKakko1"
        Me.lblKakko1.Size = New System.Drawing.Size(80, 16)
        Me.lblKakko1.TabIndex = 1309
        Me.lblKakko1.Text = "（　　　-　　　）"
        '
        'lblMaruRo1
        '
        Me.lblMaruRo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruRo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruRo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruRo1.IsEllipse = True
        Me.lblMaruRo1.Location = New System.Drawing.Point(451, 29)
        Me.lblMaruRo1.Name = "lblMaruRo1"
        Me.lblMaruRo1.Size = New System.Drawing.Size(14, 14)
        Me.lblMaruRo1.TabIndex = 1308
        Me.lblMaruRo1.TabStop = False
        Me.lblMaruRo1.Text = "ロ"
        Me.lblMaruRo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaruI1
        '
        Me.lblMaruI1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI1.IsEllipse = True
        Me.lblMaruI1.Location = New System.Drawing.Point(271, 29)
        Me.lblMaruI1.Name = "lblMaruI1"
        Me.lblMaruI1.Size = New System.Drawing.Size(14, 14)
        Me.lblMaruI1.TabIndex = 1307
        Me.lblMaruI1.TabStop = False
        Me.lblMaruI1.Text = "イ"
        Me.lblMaruI1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTorihikisakiAddress4
        '
        Me.txtTorihikisakiAddress4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtTorihikisakiAddress4.IsScaleChanging = False
        Me.txtTorihikisakiAddress4.Location = New System.Drawing.Point(591, 822)
        Me.txtTorihikisakiAddress4.MaxLength = 30
        Me.txtTorihikisakiAddress4.MaxRow = 2
        Me.txtTorihikisakiAddress4.Name = "txtTorihikisakiAddress4"
        Me.txtTorihikisakiAddress4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress4.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress4.TabIndex = 44
        Me.txtTorihikisakiAddress4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtTorihikisakiAddress3
        '
        Me.txtTorihikisakiAddress3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtTorihikisakiAddress3.IsScaleChanging = False
        Me.txtTorihikisakiAddress3.Location = New System.Drawing.Point(591, 772)
        Me.txtTorihikisakiAddress3.MaxLength = 30
        Me.txtTorihikisakiAddress3.MaxRow = 2
        Me.txtTorihikisakiAddress3.Name = "txtTorihikisakiAddress3"
        Me.txtTorihikisakiAddress3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress3.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress3.TabIndex = 39
        Me.txtTorihikisakiAddress3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtTorihikisakiAddress2
        '
        Me.txtTorihikisakiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtTorihikisakiAddress2.IsScaleChanging = False
        Me.txtTorihikisakiAddress2.Location = New System.Drawing.Point(591, 723)
        Me.txtTorihikisakiAddress2.MaxLength = 30
        Me.txtTorihikisakiAddress2.MaxRow = 2
        Me.txtTorihikisakiAddress2.Name = "txtTorihikisakiAddress2"
        Me.txtTorihikisakiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress2.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress2.TabIndex = 34
        Me.txtTorihikisakiAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtTorihikisakiShimei4
        '
        Me.txtTorihikisakiShimei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiShimei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiShimei4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtTorihikisakiShimei4.IsScaleChanging = False
        Me.txtTorihikisakiShimei4.Location = New System.Drawing.Point(442, 822)
        Me.txtTorihikisakiShimei4.MaxLength = 20
        Me.txtTorihikisakiShimei4.MaxRow = 2
        Me.txtTorihikisakiShimei4.Name = "txtTorihikisakiShimei4"
        Me.txtTorihikisakiShimei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiShimei4.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiShimei4.TabIndex = 43
        Me.txtTorihikisakiShimei4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtTorihikisakiShimei3
        '
        Me.txtTorihikisakiShimei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiShimei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiShimei3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtTorihikisakiShimei3.IsScaleChanging = False
        Me.txtTorihikisakiShimei3.Location = New System.Drawing.Point(442, 772)
        Me.txtTorihikisakiShimei3.MaxLength = 20
        Me.txtTorihikisakiShimei3.MaxRow = 2
        Me.txtTorihikisakiShimei3.Name = "txtTorihikisakiShimei3"
        Me.txtTorihikisakiShimei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiShimei3.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiShimei3.TabIndex = 38
        Me.txtTorihikisakiShimei3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtTorihikisakiShimei2
        '
        Me.txtTorihikisakiShimei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiShimei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiShimei2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtTorihikisakiShimei2.IsScaleChanging = False
        Me.txtTorihikisakiShimei2.Location = New System.Drawing.Point(442, 723)
        Me.txtTorihikisakiShimei2.MaxLength = 20
        Me.txtTorihikisakiShimei2.MaxRow = 2
        Me.txtTorihikisakiShimei2.Name = "txtTorihikisakiShimei2"
        Me.txtTorihikisakiShimei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiShimei2.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiShimei2.TabIndex = 33
        Me.txtTorihikisakiShimei2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtTorihikiKingaku4
        '
        Me.txtTorihikiKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTorihikiKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtTorihikiKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikiKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku4.Location = New System.Drawing.Point(301, 830)
        Me.txtTorihikiKingaku4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtTorihikiKingaku4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtTorihikiKingaku4.Name = "txtTorihikiKingaku4"
        Me.txtTorihikiKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTorihikiKingaku4.Size = New System.Drawing.Size(136, 25)
        Me.txtTorihikiKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku4.TabIndex = 42
        Me.txtTorihikiKingaku4.Value = Nothing
        '
        'txtTorihikiKingaku3
        '
        Me.txtTorihikiKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTorihikiKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtTorihikiKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikiKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku3.Location = New System.Drawing.Point(301, 783)
        Me.txtTorihikiKingaku3.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtTorihikiKingaku3.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtTorihikiKingaku3.Name = "txtTorihikiKingaku3"
        Me.txtTorihikiKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTorihikiKingaku3.Size = New System.Drawing.Size(136, 25)
        Me.txtTorihikiKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku3.TabIndex = 37
        Me.txtTorihikiKingaku3.Value = Nothing
        '
        'txtTorihikiKingaku2
        '
        Me.txtTorihikiKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTorihikiKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtTorihikiKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikiKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku2.Location = New System.Drawing.Point(301, 732)
        Me.txtTorihikiKingaku2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtTorihikiKingaku2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtTorihikiKingaku2.Name = "txtTorihikiKingaku2"
        Me.txtTorihikiKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTorihikiKingaku2.Size = New System.Drawing.Size(136, 25)
        Me.txtTorihikiKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku2.TabIndex = 32
        Me.txtTorihikiKingaku2.Value = Nothing
        '
        'txtShisanShurui4
        '
        Me.txtShisanShurui4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanShurui4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShisanShurui4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtShisanShurui4.IsScaleChanging = False
        Me.txtShisanShurui4.Location = New System.Drawing.Point(4, 822)
        Me.txtShisanShurui4.MaxLength = 12
        Me.txtShisanShurui4.MaxRow = 2
        Me.txtShisanShurui4.Name = "txtShisanShurui4"
        Me.txtShisanShurui4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShisanShurui4.Size = New System.Drawing.Size(105, 44)
        Me.txtShisanShurui4.TabIndex = 40
        Me.txtShisanShurui4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtShisanShurui3
        '
        Me.txtShisanShurui3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanShurui3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShisanShurui3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtShisanShurui3.IsScaleChanging = False
        Me.txtShisanShurui3.Location = New System.Drawing.Point(4, 772)
        Me.txtShisanShurui3.MaxLength = 12
        Me.txtShisanShurui3.MaxRow = 2
        Me.txtShisanShurui3.Name = "txtShisanShurui3"
        Me.txtShisanShurui3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShisanShurui3.Size = New System.Drawing.Size(105, 44)
        Me.txtShisanShurui3.TabIndex = 35
        Me.txtShisanShurui3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtShisanShurui2
        '
        Me.txtShisanShurui2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanShurui2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShisanShurui2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtShisanShurui2.IsScaleChanging = False
        Me.txtShisanShurui2.Location = New System.Drawing.Point(4, 723)
        Me.txtShisanShurui2.MaxLength = 12
        Me.txtShisanShurui2.MaxRow = 2
        Me.txtShisanShurui2.Name = "txtShisanShurui2"
        Me.txtShisanShurui2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShisanShurui2.Size = New System.Drawing.Size(105, 44)
        Me.txtShisanShurui2.TabIndex = 30
        Me.txtShisanShurui2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine69.Location = New System.Drawing.Point(588, 818)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(219, 50)
        Me.JalnorexLine69.TabIndex = 220
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine70.Location = New System.Drawing.Point(439, 818)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(150, 50)
        Me.JalnorexLine70.TabIndex = 219
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine71.Location = New System.Drawing.Point(1, 818)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(111, 50)
        Me.JalnorexLine71.TabIndex = 218
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine72.Location = New System.Drawing.Point(298, 818)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(142, 50)
        Me.JalnorexLine72.TabIndex = 217
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine73.Location = New System.Drawing.Point(111, 818)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(188, 50)
        Me.JalnorexLine73.TabIndex = 216
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine59.Location = New System.Drawing.Point(588, 769)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(219, 50)
        Me.JalnorexLine59.TabIndex = 215
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine65.Location = New System.Drawing.Point(439, 769)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(150, 50)
        Me.JalnorexLine65.TabIndex = 214
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine66.Location = New System.Drawing.Point(1, 769)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(111, 50)
        Me.JalnorexLine66.TabIndex = 213
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine67.Location = New System.Drawing.Point(298, 769)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(142, 50)
        Me.JalnorexLine67.TabIndex = 212
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine68.Location = New System.Drawing.Point(111, 769)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(188, 50)
        Me.JalnorexLine68.TabIndex = 211
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine58.Location = New System.Drawing.Point(588, 720)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(219, 50)
        Me.JalnorexLine58.TabIndex = 210
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine8.Location = New System.Drawing.Point(439, 720)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(150, 50)
        Me.JalnorexLine8.TabIndex = 209
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine7.Location = New System.Drawing.Point(1, 720)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(111, 50)
        Me.JalnorexLine7.TabIndex = 208
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine2.Location = New System.Drawing.Point(298, 720)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(142, 50)
        Me.JalnorexLine2.TabIndex = 207
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine6.Location = New System.Drawing.Point(111, 720)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(188, 50)
        Me.JalnorexLine6.TabIndex = 206
        Me.JalnorexLine6.TabStop = False
        '
        'txtTorihikisakiAddress1
        '
        Me.txtTorihikisakiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtTorihikisakiAddress1.IsScaleChanging = False
        Me.txtTorihikisakiAddress1.Location = New System.Drawing.Point(591, 674)
        Me.txtTorihikisakiAddress1.MaxLength = 30
        Me.txtTorihikisakiAddress1.MaxRow = 2
        Me.txtTorihikisakiAddress1.Name = "txtTorihikisakiAddress1"
        Me.txtTorihikisakiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress1.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress1.TabIndex = 29
        Me.txtTorihikisakiAddress1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtTorihikisakiShimei1
        '
        Me.txtTorihikisakiShimei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiShimei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiShimei1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtTorihikisakiShimei1.IsScaleChanging = False
        Me.txtTorihikisakiShimei1.Location = New System.Drawing.Point(442, 674)
        Me.txtTorihikisakiShimei1.MaxLength = 20
        Me.txtTorihikisakiShimei1.MaxRow = 2
        Me.txtTorihikisakiShimei1.Name = "txtTorihikisakiShimei1"
        Me.txtTorihikisakiShimei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiShimei1.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiShimei1.TabIndex = 28
        Me.txtTorihikisakiShimei1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtShisanShurui1
        '
        Me.txtShisanShurui1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanShurui1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShisanShurui1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NativeInactive
        Me.txtShisanShurui1.IsScaleChanging = False
        Me.txtShisanShurui1.Location = New System.Drawing.Point(4, 674)
        Me.txtShisanShurui1.MaxLength = 12
        Me.txtShisanShurui1.MaxRow = 2
        Me.txtShisanShurui1.Name = "txtShisanShurui1"
        Me.txtShisanShurui1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShisanShurui1.Size = New System.Drawing.Size(105, 44)
        Me.txtShisanShurui1.TabIndex = 25
        Me.txtShisanShurui1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Inherit, 5000, False)
        '
        'txtTorihikiKingaku1
        '
        Me.txtTorihikiKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTorihikiKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtTorihikiKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTorihikiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikiKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTorihikiKingaku1.Location = New System.Drawing.Point(301, 683)
        Me.txtTorihikiKingaku1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtTorihikiKingaku1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtTorihikiKingaku1.Name = "txtTorihikiKingaku1"
    End Sub

End Class
