Partial Class frmShzV272KazeiUriage
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.txtKazeiUriageKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku10.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku10.TabIndex = 10
        Me.txtKazeiUriageKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku10.Value = Nothing
        '
        'txtKazeiUriageKingaku9
        '
        Me.txtKazeiUriageKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKazeiUriageKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9.Location = New System.Drawing.Point(608, 406)
        Me.txtKazeiUriageKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9.Name = "txtKazeiUriageKingaku9"
        Me.txtKazeiUriageKingaku9.ReadOnly = True
        Me.txtKazeiUriageKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku9.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageKingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9.TabIndex = 8
        Me.txtKazeiUriageKingaku9.TabStop = False
        Me.txtKazeiUriageKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku9.Value = Nothing
        '
        'txtKazeiUriageKingaku6
        '
        Me.txtKazeiUriageKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKazeiUriageKingaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6.Location = New System.Drawing.Point(608, 259)
        Me.txtKazeiUriageKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku6.Name = "txtKazeiUriageKingaku6"
        Me.txtKazeiUriageKingaku6.ReadOnly = True
        Me.txtKazeiUriageKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku6.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiUriageKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6.TabIndex = 5
        Me.txtKazeiUriageKingaku6.TabStop = False
        Me.txtKazeiUriageKingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageKingaku6.Value = Nothing
        '
        'lblKazeiUriageKingaku9_2
        '
        Appearance24.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku9_2.Appearance = Appearance24
        Me.lblKazeiUriageKingaku9_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku9_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku9_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku9_2.JustifyFull = True
        Me.lblKazeiUriageKingaku9_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku9_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku9_2.Location = New System.Drawing.Point(58, 420)
        Me.lblKazeiUriageKingaku9_2.Name = "lblKazeiUriageKingaku9_2"
        Me.lblKazeiUriageKingaku9_2.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku9_2.TabIndex = 92
        Me.lblKazeiUriageKingaku9_2.Text = "（課税取引金額計算表（不動産所得用）の④Ｃ欄の金額）"
        '
        'lblKazeiUriageKingaku17_3
        '
        Appearance22.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku17_3.Appearance = Appearance22
        Me.lblKazeiUriageKingaku17_3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku17_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku17_3.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku17_3.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku17_3.Location = New System.Drawing.Point(65, 968)
        Me.lblKazeiUriageKingaku17_3.Name = "lblKazeiUriageKingaku17_3"
        Me.lblKazeiUriageKingaku17_3.Size = New System.Drawing.Size(230, 17)
        Me.lblKazeiUriageKingaku17_3.TabIndex = 91
        Me.lblKazeiUriageKingaku17_3.Text = "（1,000円未満の端数切捨て）。"
        '
        'lblKazeiUriageKingaku17_2
        '
        Appearance23.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku17_2.Appearance = Appearance23
        Me.lblKazeiUriageKingaku17_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku17_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku17_2.JustifyFull = True
        Me.lblKazeiUriageKingaku17_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku17_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku17_2.Location = New System.Drawing.Point(55, 945)
        Me.lblKazeiUriageKingaku17_2.Name = "lblKazeiUriageKingaku17_2"
        Me.lblKazeiUriageKingaku17_2.Size = New System.Drawing.Size(720, 17)
        Me.lblKazeiUriageKingaku17_2.TabIndex = 91
        Me.lblKazeiUriageKingaku17_2.Text = "⑰欄の金額を申告書（一般用・簡易課税用）の「①」欄に記入します"
        '
        'lblKazeiUriageKingaku9_1
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku9_1.Appearance = Appearance1
        Me.lblKazeiUriageKingaku9_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku9_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku9_1.JustifyFull = True
        Me.lblKazeiUriageKingaku9_1.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku9_1.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku9_1.Location = New System.Drawing.Point(58, 399)
        Me.lblKazeiUriageKingaku9_1.Name = "lblKazeiUriageKingaku9_1"
        Me.lblKazeiUriageKingaku9_1.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku9_1.TabIndex = 91
        Me.lblKazeiUriageKingaku9_1.Text = "差引課税売上高（⑦－⑧）"
        '
        'lblKazeiUriageKingaku8_2
        '
        Appearance2.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku8_2.Appearance = Appearance2
        Me.lblKazeiUriageKingaku8_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku8_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku8_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku8_2.JustifyFull = True
        Me.lblKazeiUriageKingaku8_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku8_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku8_2.Location = New System.Drawing.Point(58, 372)
        Me.lblKazeiUriageKingaku8_2.Name = "lblKazeiUriageKingaku8_2"
        Me.lblKazeiUriageKingaku8_2.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku8_2.TabIndex = 90
        Me.lblKazeiUriageKingaku8_2.Text = "（課税取引金額計算表（不動産所得用）の④Ｂ欄の金額）"
        '
        'lblKazeiUriageKingaku8_1
        '
        Appearance3.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku8_1.Appearance = Appearance3
        Me.lblKazeiUriageKingaku8_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku8_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku8_1.JustifyFull = True
        Me.lblKazeiUriageKingaku8_1.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku8_1.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku8_1.Location = New System.Drawing.Point(58, 351)
        Me.lblKazeiUriageKingaku8_1.Name = "lblKazeiUriageKingaku8_1"
        Me.lblKazeiUriageKingaku8_1.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku8_1.TabIndex = 89
        Me.lblKazeiUriageKingaku8_1.Text = "⑦のうち、課税売上げにならないもの"
        '
        'lblKazeiUriageKingaku7_2
        '
        Appearance4.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku7_2.Appearance = Appearance4
        Me.lblKazeiUriageKingaku7_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku7_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku7_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku7_2.JustifyFull = True
        Me.lblKazeiUriageKingaku7_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku7_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku7_2.Location = New System.Drawing.Point(58, 321)
        Me.lblKazeiUriageKingaku7_2.Name = "lblKazeiUriageKingaku7_2"
        Me.lblKazeiUriageKingaku7_2.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku7_2.TabIndex = 88
        Me.lblKazeiUriageKingaku7_2.Text = "（課税取引金額計算表（不動産所得用）の④Ａ欄の金額）"
        '
        'lblKazeiUriageKingaku7_1
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku7_1.Appearance = Appearance5
        Me.lblKazeiUriageKingaku7_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku7_1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku7_1.JustifyFull = True
        Me.lblKazeiUriageKingaku7_1.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku7_1.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku7_1.Location = New System.Drawing.Point(58, 302)
        Me.lblKazeiUriageKingaku7_1.Name = "lblKazeiUriageKingaku7_1"
        Me.lblKazeiUriageKingaku7_1.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku7_1.TabIndex = 87
        Me.lblKazeiUriageKingaku7_1.Text = "損益計算書の収入金額"
        '
        'lblKazeiUriageKingaku6_2
        '
        Appearance6.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku6_2.Appearance = Appearance6
        Me.lblKazeiUriageKingaku6_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku6_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku6_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku6_2.JustifyFull = True
        Me.lblKazeiUriageKingaku6_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku6_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku6_2.Location = New System.Drawing.Point(58, 273)
        Me.lblKazeiUriageKingaku6_2.Name = "lblKazeiUriageKingaku6_2"
        Me.lblKazeiUriageKingaku6_2.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku6_2.TabIndex = 86
        Me.lblKazeiUriageKingaku6_2.Text = "（課税取引金額計算表（農業所得用）の④Ｃ欄の金額）"
        '
        'lblKazeiUriageKingaku6_1
        '
        Appearance7.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku6_1.Appearance = Appearance7
        Me.lblKazeiUriageKingaku6_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku6_1.JustifyFull = True
        Me.lblKazeiUriageKingaku6_1.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku6_1.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku6_1.Location = New System.Drawing.Point(58, 252)
        Me.lblKazeiUriageKingaku6_1.Name = "lblKazeiUriageKingaku6_1"
        Me.lblKazeiUriageKingaku6_1.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku6_1.TabIndex = 85
        Me.lblKazeiUriageKingaku6_1.Text = "差引課税売上高（④－⑤）"
        '
        'lblKazeiUriageKingaku5_2
        '
        Appearance8.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku5_2.Appearance = Appearance8
        Me.lblKazeiUriageKingaku5_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku5_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku5_2.JustifyFull = True
        Me.lblKazeiUriageKingaku5_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku5_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku5_2.Location = New System.Drawing.Point(58, 223)
        Me.lblKazeiUriageKingaku5_2.Name = "lblKazeiUriageKingaku5_2"
        Me.lblKazeiUriageKingaku5_2.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku5_2.TabIndex = 84
        Me.lblKazeiUriageKingaku5_2.Text = "（課税取引金額計算表（農業所得用）の④Ｂ欄の金額）"
        '
        'lblKazeiUriageKingaku5_1
        '
        Appearance9.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku5_1.Appearance = Appearance9
        Me.lblKazeiUriageKingaku5_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku5_1.JustifyFull = True
        Me.lblKazeiUriageKingaku5_1.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku5_1.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku5_1.Location = New System.Drawing.Point(58, 203)
        Me.lblKazeiUriageKingaku5_1.Name = "lblKazeiUriageKingaku5_1"
        Me.lblKazeiUriageKingaku5_1.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku5_1.TabIndex = 83
        Me.lblKazeiUriageKingaku5_1.Text = "④のうち、課税売上げにならないもの"
        '
        'lblKazeiUriageKingaku4_2
        '
        Appearance10.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku4_2.Appearance = Appearance10
        Me.lblKazeiUriageKingaku4_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku4_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku4_2.JustifyFull = True
        Me.lblKazeiUriageKingaku4_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku4_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku4_2.Location = New System.Drawing.Point(58, 178)
        Me.lblKazeiUriageKingaku4_2.Name = "lblKazeiUriageKingaku4_2"
        Me.lblKazeiUriageKingaku4_2.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku4_2.TabIndex = 82
        Me.lblKazeiUriageKingaku4_2.Text = "（課税取引金額計算表（農業所得用）の④Ａ欄の金額）"
        '
        'lblKazeiUriageKingaku4_1
        '
        Appearance11.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku4_1.Appearance = Appearance11
        Me.lblKazeiUriageKingaku4_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku4_1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku4_1.JustifyFull = True
        Me.lblKazeiUriageKingaku4_1.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku4_1.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku4_1.Location = New System.Drawing.Point(58, 153)
        Me.lblKazeiUriageKingaku4_1.Name = "lblKazeiUriageKingaku4_1"
        Me.lblKazeiUriageKingaku4_1.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku4_1.TabIndex = 81
        Me.lblKazeiUriageKingaku4_1.Text = "損益計算書の収入金額"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine30.Location = New System.Drawing.Point(58, 148)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine30.TabIndex = 80
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine29.Location = New System.Drawing.Point(58, 197)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine29.TabIndex = 79
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine28.Location = New System.Drawing.Point(58, 246)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine28.TabIndex = 78
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine27.Location = New System.Drawing.Point(58, 295)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine27.TabIndex = 77
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine26.Location = New System.Drawing.Point(58, 344)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine26.TabIndex = 76
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine25.Location = New System.Drawing.Point(58, 393)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine25.TabIndex = 75
        Me.JalnorexLine25.TabStop = False
        '
        'lblKazeiUriageKingaku3_2
        '
        Appearance20.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku3_2.Appearance = Appearance20
        Me.lblKazeiUriageKingaku3_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku3_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku3_2.JustifyFull = True
        Me.lblKazeiUriageKingaku3_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku3_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku3_2.Location = New System.Drawing.Point(58, 126)
        Me.lblKazeiUriageKingaku3_2.Name = "lblKazeiUriageKingaku3_2"
        Me.lblKazeiUriageKingaku3_2.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku3_2.TabIndex = 74
        Me.lblKazeiUriageKingaku3_2.Text = "（課税取引金額計算表（事業所得用）の①Ｃ欄の金額）"
        '
        'lblKazeiUriageKingaku3_1
        '
        Appearance12.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku3_1.Appearance = Appearance12
        Me.lblKazeiUriageKingaku3_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku3_1.JustifyFull = True
        Me.lblKazeiUriageKingaku3_1.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku3_1.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku3_1.Location = New System.Drawing.Point(58, 105)
        Me.lblKazeiUriageKingaku3_1.Name = "lblKazeiUriageKingaku3_1"
        Me.lblKazeiUriageKingaku3_1.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku3_1.TabIndex = 5
        Me.lblKazeiUriageKingaku3_1.Text = "差引課税売上高（①－②）"
        '
        'lblKazeiUriageKingaku2_2
        '
        Appearance13.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku2_2.Appearance = Appearance13
        Me.lblKazeiUriageKingaku2_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku2_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku2_2.JustifyFull = True
        Me.lblKazeiUriageKingaku2_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku2_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku2_2.Location = New System.Drawing.Point(58, 76)
        Me.lblKazeiUriageKingaku2_2.Name = "lblKazeiUriageKingaku2_2"
        Me.lblKazeiUriageKingaku2_2.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku2_2.TabIndex = 72
        Me.lblKazeiUriageKingaku2_2.Text = "（課税取引金額計算表（事業所得用）の①Ｂ欄の金額）"
        '
        'lblKazeiUriageKingaku1_2
        '
        Appearance14.TextHAlignAsString = "Center"
        Me.lblKazeiUriageKingaku1_2.Appearance = Appearance14
        Me.lblKazeiUriageKingaku1_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku1_2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku1_2.JustifyFull = True
        Me.lblKazeiUriageKingaku1_2.JustifyPaddingLeft = 10
        Me.lblKazeiUriageKingaku1_2.JustifyPaddingRight = 10
        Me.lblKazeiUriageKingaku1_2.Location = New System.Drawing.Point(58, 28)
        Me.lblKazeiUriageKingaku1_2.Name = "lblKazeiUriageKingaku1_2"
        Me.lblKazeiUriageKingaku1_2.Size = New System.Drawing.Size(510, 17)
        Me.lblKazeiUriageKingaku1_2.TabIndex = 70
        Me.lblKazeiUriageKingaku1_2.Text = "（課税取引金額計算表（事業所得用）の①Ａ欄の金額）"
        '
        'BusinessLabel2
        '
        Appearance19.TextHAlignAsString = "Center"
        Me.BusinessLabel2.Appearance = Appearance19
        Me.BusinessLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessLabel2.Location = New System.Drawing.Point(28, 604)
        Me.BusinessLabel2.Name = "lblGyoumu2"
        Me.BusinessLabel2.Size = New System.Drawing.Size(19, 123)
        Me.BusinessLabel2.TabIndex = 69
        Me.BusinessLabel2.Text = "得に係る課税売上高"
        '
        'BusinessLabel1
        '
        Appearance15.TextHAlignAsString = "Center"
        Me.BusinessLabel1.Appearance = Appearance15
        Me.BusinessLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessLabel1.Location = New System.Drawing.Point(10, 604)
        Me.BusinessLabel1.Name = "lblGyoumu1"
        Me.BusinessLabel1.Size = New System.Drawing.Size(19, 123)
        Me.BusinessLabel1.TabIndex = 68
        Me.BusinessLabel1.Text = "業務用資産の譲渡所"
        '
        'lblShotoku2
        '
        Appearance16.TextHAlignAsString = "Center"
        Me.lblShotoku2.Appearance = Appearance16
        Me.lblShotoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2.Location = New System.Drawing.Point(28, 457)
        Me.lblShotoku2.Name = "lblShotoku2"
        Me.lblShotoku2.Size = New System.Drawing.Size(19, 123)
        Me.lblShotoku2.TabIndex = 67
        Me.lblShotoku2.Text = "課税売上高"
        '
        'lblShotoku1
        '
        Appearance17.TextHAlignAsString = "Center"
        Me.lblShotoku1.Appearance = Appearance17
        Me.lblShotoku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1.Location = New System.Drawing.Point(9, 506)
        Me.lblShotoku1.Name = "lblShotoku1"
        Me.lblShotoku1.Size = New System.Drawing.Size(19, 77)
        Me.lblShotoku1.TabIndex = 66
        Me.lblShotoku1.Text = "所得に係る"
        '
        'lblFudousan1
        '
        Appearance18.TextHAlignAsString = "Center"
        Me.lblFudousan1.Appearance = Appearance18
        Me.lblFudousan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudousan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudousan1.Location = New System.Drawing.Point(9, 310)
        Me.lblFudousan1.Name = "lblFudousan1"
        Me.lblFudousan1.Size = New System.Drawing.Size(19, 123)
        Me.lblFudousan1.TabIndex = 63
        Me.lblFudousan1.Text = "不動産所得に係る"
        '
        'lblKirisute
        '
        Me.lblKirisute.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKirisute.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKirisute.Location = New System.Drawing.Point(601, 818)
        Me.lblKirisute.Name = "lblKirisute"
        Me.lblKirisute.Size = New System.Drawing.Size(165, 15)
        Me.lblKirisute.TabIndex = 62
        Me.lblKirisute.Text = "（１円未満の端数切捨て）"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine21.Location = New System.Drawing.Point(599, 785)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(177, 152)
        Me.JalnorexLine21.TabIndex = 60
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine20.Location = New System.Drawing.Point(599, 491)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine20.TabIndex = 59
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine19.Location = New System.Drawing.Point(599, 442)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine19.TabIndex = 58
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine18.Location = New System.Drawing.Point(599, 736)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine18.TabIndex = 57
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine17.Location = New System.Drawing.Point(599, 687)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine17.TabIndex = 56
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine16.Location = New System.Drawing.Point(599, 638)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine16.TabIndex = 55
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine15.Location = New System.Drawing.Point(599, 589)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine15.TabIndex = 54
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine14.Location = New System.Drawing.Point(599, 540)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine14.TabIndex = 53
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine12.Location = New System.Drawing.Point(599, 246)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine12.TabIndex = 51
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineTypeSolid_S
        Me.JalnorexLine9.Location = New System.Drawing.Point(599, 393)
        Me.JalnorexLine9.Name = "JalnorexLine9"

    End Sub

End Class
