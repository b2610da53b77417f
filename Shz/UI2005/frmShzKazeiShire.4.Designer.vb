Partial Public Class frmShzKazeiShire
    Inherits frmShzTreePageBase

    '''<summary>
    ''' デザイナ サポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtSShotoku10
        '
        Me.txtSShotoku10.Location = New System.Drawing.Point(608, 454)
        Me.txtSShotoku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSShotoku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSShotoku10.Name = "txtSShotoku10"
        Me.txtSShotoku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "S" & _
                        "hift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSShotoku10.Size = New System.Drawing.Size(160, 25)
        Me.txtSShotoku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSShotoku10.TabIndex = 8
        Me.txtSShotoku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSShotoku10.Value = Nothing
        '
        'txtSFudousan9
        '
        Me.txtSFudousan9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSFudousan9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSFudousan9.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtSFudousan9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSFudousan9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSFudousan9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSFudousan9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSFudousan9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSFudousan9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSFudousan9.Location = New System.Drawing.Point(608, 405)
        Me.txtSFudousan9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSFudousan9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSFudousan9.Name = "txtSFudousan9"
        Me.txtSFudousan9.ReadOnly = True
        Me.txtSFudousan9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "S" & _
                        "hift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSFudousan9.Size = New System.Drawing.Size(160, 25)
        Me.txtSFudousan9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSFudousan9.TabIndex = 0
        Me.txtSFudousan9.TabStop = False
        Me.txtSFudousan9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSFudousan9.Value = Nothing
        '
        'txtSNougyo6
        '
        Me.txtSNougyo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSNougyo6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSNougyo6.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtSNougyo6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSNougyo6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSNougyo6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSNougyo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSNougyo6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSNougyo6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSNougyo6.Location = New System.Drawing.Point(608, 258)
        Me.txtSNougyo6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSNougyo6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSNougyo6.Name = "txtSNougyo6"
        Me.txtSNougyo6.ReadOnly = True
        Me.txtSNougyo6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "S" & _
                        "hift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSNougyo6.Size = New System.Drawing.Size(160, 25)
        Me.txtSNougyo6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSNougyo6.TabIndex = 0
        Me.txtSNougyo6.TabStop = False
        Me.txtSNougyo6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSNougyo6.Value = Nothing
        '
        'txtSEigyo3
        '
        Me.txtSEigyo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSEigyo3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSEigyo3.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtSEigyo3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSEigyo3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSEigyo3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSEigyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSEigyo3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSEigyo3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSEigyo3.Location = New System.Drawing.Point(608, 111)
        Me.txtSEigyo3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSEigyo3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSEigyo3.Name = "txtSEigyo3"
        Me.txtSEigyo3.ReadOnly = True
        Me.txtSEigyo3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "S" & _
                        "hift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSEigyo3.Size = New System.Drawing.Size(160, 25)
        Me.txtSEigyo3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSEigyo3.TabIndex = 0
        Me.txtSEigyo3.TabStop = False
        Me.txtSEigyo3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSEigyo3.Value = Nothing
        '
        'lblNaiyo9
        '
        Appearance14.TextHAlignAsString = "Center"
        Me.lblNaiyo9.Appearance = Appearance14
        Me.lblNaiyo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo9.JustifyFull = True
        Me.lblNaiyo9.JustifyPaddingLeft = 10
        Me.lblNaiyo9.JustifyPaddingRight = 10
        Me.lblNaiyo9.Location = New System.Drawing.Point(69, 419)
        Me.lblNaiyo9.Name = "lblNaiyo9"
        Me.lblNaiyo9.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo9.TabIndex = 92
        Me.lblNaiyo9.Text = "（課税取引金額計算表（不動産所得用）の⑭Ｃ欄の金額）"
        '
        'lblMeisai9
        '
        Appearance20.TextHAlignAsString = "Center"
        Me.lblMeisai9.Appearance = Appearance20
        Me.lblMeisai9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai9.JustifyFull = True
        Me.lblMeisai9.JustifyPaddingLeft = 10
        Me.lblMeisai9.JustifyPaddingRight = 10
        Me.lblMeisai9.Location = New System.Drawing.Point(69, 398)
        Me.lblMeisai9.Name = "lblMeisai9"
        Me.lblMeisai9.Size = New System.Drawing.Size(480, 17)
        Me.lblMeisai9.TabIndex = 91
        Me.lblMeisai9.Text = "差引課税仕入高（⑦－⑧）"
        '
        'lblNaiyo8
        '
        Appearance15.TextHAlignAsString = "Center"
        Me.lblNaiyo8.Appearance = Appearance15
        Me.lblNaiyo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo8.JustifyFull = True
        Me.lblNaiyo8.JustifyPaddingLeft = 10
        Me.lblNaiyo8.JustifyPaddingRight = 10
        Me.lblNaiyo8.Location = New System.Drawing.Point(69, 371)
        Me.lblNaiyo8.Name = "lblNaiyo8"
        Me.lblNaiyo8.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo8.TabIndex = 90
        Me.lblNaiyo8.Text = "（課税取引金額計算表（不動産所得用）の⑭Ｂ欄の金額）"
        '
        'lblMeisai8
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.lblMeisai8.Appearance = Appearance1
        Me.lblMeisai8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai8.JustifyFull = True
        Me.lblMeisai8.JustifyPaddingLeft = 10
        Me.lblMeisai8.JustifyPaddingRight = 10
        Me.lblMeisai8.Location = New System.Drawing.Point(69, 350)
        Me.lblMeisai8.Name = "lblMeisai8"
        Me.lblMeisai8.Size = New System.Drawing.Size(480, 17)
        Me.lblMeisai8.TabIndex = 89
        Me.lblMeisai8.Text = "⑦のうち、課税仕入れにならないもの"
        '
        'lblNaiyo7
        '
        Appearance2.TextHAlignAsString = "Center"
        Me.lblNaiyo7.Appearance = Appearance2
        Me.lblNaiyo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo7.JustifyFull = True
        Me.lblNaiyo7.JustifyPaddingLeft = 10
        Me.lblNaiyo7.JustifyPaddingRight = 10
        Me.lblNaiyo7.Location = New System.Drawing.Point(69, 323)
        Me.lblNaiyo7.Name = "lblNaiyo7"
        Me.lblNaiyo7.Size = New System.Drawing.Size(443, 17)
        Me.lblNaiyo7.TabIndex = 88
        Me.lblNaiyo7.Text = "（課税取引金額計算表（不動産所得用）の⑭Ａ欄の金額）"
        '
        'lblMeisai7
        '
        Appearance3.TextHAlignAsString = "Center"
        Me.lblMeisai7.Appearance = Appearance3
        Me.lblMeisai7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMeisai7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai7.JustifyFull = True
        Me.lblMeisai7.JustifyPaddingLeft = 10
        Me.lblMeisai7.JustifyPaddingRight = 10
        Me.lblMeisai7.Location = New System.Drawing.Point(69, 301)
        Me.lblMeisai7.Name = "lblMeisai7"
        Me.lblMeisai7.Size = New System.Drawing.Size(480, 17)
        Me.lblMeisai7.TabIndex = 87
        Me.lblMeisai7.Text = "損益計算書の必要経費の合計額"
        '
        'lblNaiyo6
        '
        Appearance13.TextHAlignAsString = "Center"
        Me.lblNaiyo6.Appearance = Appearance13
        Me.lblNaiyo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo6.JustifyPaddingLeft = 10
        Me.lblNaiyo6.JustifyPaddingRight = 10
        Me.lblNaiyo6.Location = New System.Drawing.Point(69, 272)
        Me.lblNaiyo6.Name = "lblNaiyo6"
        Me.lblNaiyo6.Size = New System.Drawing.Size(461, 17)
        Me.lblNaiyo6.TabIndex = 86
        Me.lblNaiyo6.Text = "（課税取引金額計算表（農業所得用）の31Ｃ欄の金額）"
        '
        'lblMeisai6
        '
        Appearance16.TextHAlignAsString = "Center"
        Me.lblMeisai6.Appearance = Appearance16
        Me.lblMeisai6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai6.JustifyFull = True
        Me.lblMeisai6.JustifyPaddingLeft = 10
        Me.lblMeisai6.JustifyPaddingRight = 10
        Me.lblMeisai6.Location = New System.Drawing.Point(69, 251)
        Me.lblMeisai6.Name = "lblMeisai6"
        Me.lblMeisai6.Size = New System.Drawing.Size(480, 17)
        Me.lblMeisai6.TabIndex = 85
        Me.lblMeisai6.Text = "差引課税仕入高（④－⑤）"
        '
        'lblNaiyo5
        '
        Appearance17.TextHAlignAsString = "Center"
        Me.lblNaiyo5.Appearance = Appearance17
        Me.lblNaiyo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo5.JustifyPaddingLeft = 10
        Me.lblNaiyo5.JustifyPaddingRight = 10
        Me.lblNaiyo5.Location = New System.Drawing.Point(69, 222)
        Me.lblNaiyo5.Name = "lblNaiyo5"
        Me.lblNaiyo5.Size = New System.Drawing.Size(461, 17)
        Me.lblNaiyo5.TabIndex = 84
        Me.lblNaiyo5.Text = "（課税取引金額計算表（農業所得用）の31Ｂ欄の金額）"
        '
        'lblMeisai5
        '
        Appearance18.TextHAlignAsString = "Center"
        Me.lblMeisai5.Appearance = Appearance18
        Me.lblMeisai5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai5.JustifyFull = True
        Me.lblMeisai5.JustifyPaddingLeft = 10
        Me.lblMeisai5.JustifyPaddingRight = 10
        Me.lblMeisai5.Location = New System.Drawing.Point(69, 202)
        Me.lblMeisai5.Name = "lblMeisai5"
        Me.lblMeisai5.Size = New System.Drawing.Size(480, 17)
        Me.lblMeisai5.TabIndex = 83
        Me.lblMeisai5.Text = "④のうち、課税仕入れにならないもの"
        '
        'lblNaiyo4
        '
        Appearance19.TextHAlignAsString = "Center"
        Me.lblNaiyo4.Appearance = Appearance19
        Me.lblNaiyo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo4.JustifyPaddingLeft = 10
        Me.lblNaiyo4.JustifyPaddingRight = 10
        Me.lblNaiyo4.Location = New System.Drawing.Point(69, 174)
        Me.lblNaiyo4.Name = "lblNaiyo4"
        Me.lblNaiyo4.Size = New System.Drawing.Size(461, 17)
        Me.lblNaiyo4.TabIndex = 82
        Me.lblNaiyo4.Text = "（課税取引金額計算表（農業所得用）の31Ａ欄の金額）"
        '
        'lblMeisai4
        '
        Appearance10.TextHAlignAsString = "Center"
        Me.lblMeisai4.Appearance = Appearance10
        Me.lblMeisai4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMeisai4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai4.JustifyFull = True
        Me.lblMeisai4.JustifyPaddingLeft = 10
        Me.lblMeisai4.JustifyPaddingRight = 10
        Me.lblMeisai4.Location = New System.Drawing.Point(69, 152)
        Me.lblMeisai4.Name = "lblMeisai4"
        Me.lblMeisai4.Size = New System.Drawing.Size(480, 17)
        Me.lblMeisai4.TabIndex = 81
        Me.lblMeisai4.Text = "損益計算書の経費の合計額"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine30.Location = New System.Drawing.Point(58, 147)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine30.TabIndex = 80
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine29.Location = New System.Drawing.Point(58, 196)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine29.TabIndex = 79
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine28.Location = New System.Drawing.Point(58, 245)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine28.TabIndex = 78
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine27.Location = New System.Drawing.Point(58, 294)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine27.TabIndex = 77
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine26.Location = New System.Drawing.Point(58, 343)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine26.TabIndex = 76
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine25.Location = New System.Drawing.Point(58, 392)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine25.TabIndex = 75
        Me.JalnorexLine25.TabStop = False
        '
        'lblMeisai3
        '
        Appearance9.TextHAlignAsString = "Center"
        Me.lblMeisai3.Appearance = Appearance9
        Me.lblMeisai3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai3.JustifyFull = True
        Me.lblMeisai3.JustifyPaddingLeft = 10
        Me.lblMeisai3.JustifyPaddingRight = 10
        Me.lblMeisai3.Location = New System.Drawing.Point(69, 104)
        Me.lblMeisai3.Name = "lblMeisai3"
        Me.lblMeisai3.Size = New System.Drawing.Size(480, 17)
        Me.lblMeisai3.TabIndex = 5
        Me.lblMeisai3.Text = "差引課税仕入高（①－②）"
        '
        'lblNaiyo1
        '
        Appearance40.TextHAlignAsString = "Center"
        Me.lblNaiyo1.Appearance = Appearance40
        Me.lblNaiyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo1.JustifyFull = True
        Me.lblNaiyo1.Location = New System.Drawing.Point(59, 27)
        Me.lblNaiyo1.Name = "lblNaiyo1"
        Me.lblNaiyo1.Size = New System.Drawing.Size(461, 17)
        Me.lblNaiyo1.TabIndex = 70
        Me.lblNaiyo1.Text = "（課税取引金額計算表（事業所得用）の③Ａ欄の金額と32Ａ欄の金額の合計額）"
        '
        'lblMeisai1
        '
        Appearance4.TextHAlignAsString = "Center"
        Me.lblMeisai1.Appearance = Appearance4
        Me.lblMeisai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMeisai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai1.JustifyFull = True
        Me.lblMeisai1.JustifyPaddingLeft = 10
        Me.lblMeisai1.JustifyPaddingRight = 10
        Me.lblMeisai1.Location = New System.Drawing.Point(69, 6)
        Me.lblMeisai1.Name = "lblMeisai1"
        Me.lblMeisai1.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai1.TabIndex = 3
        Me.lblMeisai1.Text = "損益計算書の仕入金額と経費の金額の合計"
        '
        'lblGyoumu2
        '
        Appearance49.TextHAlignAsString = "Center"
        Me.lblGyoumu2.Appearance = Appearance49
        Me.lblGyoumu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyoumu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoumu2.Location = New System.Drawing.Point(28, 603)
        Me.lblGyoumu2.Name = "lblGyoumu2"
        Me.lblGyoumu2.Size = New System.Drawing.Size(19, 123)
        Me.lblGyoumu2.TabIndex = 69
        Me.lblGyoumu2.Text = "に係る課税仕入高"
        '
        'lblGyoumu1
        '
        Appearance12.TextHAlignAsString = "Center"
        Me.lblGyoumu1.Appearance = Appearance12
        Me.lblGyoumu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyoumu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoumu1.Location = New System.Drawing.Point(10, 603)
        Me.lblGyoumu1.Name = "lblGyoumu1"
        Me.lblGyoumu1.Size = New System.Drawing.Size(19, 123)
        Me.lblGyoumu1.TabIndex = 68
        Me.lblGyoumu1.Text = "業務用資産の取得"
        '
        'lblShotoku2
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.lblShotoku2.Appearance = Appearance5
        Me.lblShotoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2.Location = New System.Drawing.Point(28, 457)
        Me.lblShotoku2.Name = "lblShotoku2"
        Me.lblShotoku2.Size = New System.Drawing.Size(19, 123)
        Me.lblShotoku2.TabIndex = 67
        Me.lblShotoku2.Text = "課税仕入高"
        '
        'lblShotoku1
        '
        Appearance7.TextHAlignAsString = "Center"
        Me.lblShotoku1.Appearance = Appearance7
        Me.lblShotoku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1.Location = New System.Drawing.Point(9, 505)
        Me.lblShotoku1.Name = "lblShotoku1"
        Me.lblShotoku1.Size = New System.Drawing.Size(19, 77)
        Me.lblShotoku1.TabIndex = 66
        Me.lblShotoku1.Text = "所得に係る"
        '
        'lblFudousan2
        '
        Appearance8.TextHAlignAsString = "Center"
        Me.lblFudousan2.Appearance = Appearance8
        Me.lblFudousan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudousan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudousan2.Location = New System.Drawing.Point(28, 309)
        Me.lblFudousan2.Name = "lblFudousan2"
        Me.lblFudousan2.Size = New System.Drawing.Size(19, 123)
        Me.lblFudousan2.TabIndex = 64
        Me.lblFudousan2.Text = "課税仕入高"
        '
        'lblFudousan1
        '
        Appearance11.TextHAlignAsString = "Center"
        Me.lblFudousan1.Appearance = Appearance11
        Me.lblFudousan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudousan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudousan1.Location = New System.Drawing.Point(9, 309)
        Me.lblFudousan1.Name = "lblFudousan1"
        Me.lblFudousan1.Size = New System.Drawing.Size(19, 123)
        Me.lblFudousan1.TabIndex = 63
        Me.lblFudousan1.Text = "不動産所得に係る"
        '
        'lblKirisute
        '
        Me.lblKirisute.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKirisute.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKirisute.Location = New System.Drawing.Point(603, 843)
        Me.lblKirisute.Name = "lblKirisute"
        Me.lblKirisute.Size = New System.Drawing.Size(165, 14)
        Me.lblKirisute.TabIndex = 62
        Me.lblKirisute.Text = "（１円未満の端数切捨て）"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine21.Location = New System.Drawing.Point(599, 784)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(177, 201)
        Me.JalnorexLine21.TabIndex = 60
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine20.Location = New System.Drawing.Point(599, 490)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine20.TabIndex = 59
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine19.Location = New System.Drawing.Point(599, 441)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine19.TabIndex = 58
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine18.Location = New System.Drawing.Point(599, 735)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine18.TabIndex = 57
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine17.Location = New System.Drawing.Point(599, 686)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine17.TabIndex = 56
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine16.Location = New System.Drawing.Point(599, 637)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine16.TabIndex = 55
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine15.Location = New System.Drawing.Point(599, 588)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine15.TabIndex = 54
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine14.Location = New System.Drawing.Point(599, 539)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine14.TabIndex = 53
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine13.Location = New System.Drawing.Point(599, 196)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine13.TabIndex = 52
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine12.Location = New System.Drawing.Point(599, 245)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine12.TabIndex = 51
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine11.Location = New System.Drawing.Point(599, 294)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine11.TabIndex = 50
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine10.Location = New System.Drawing.Point(599, 343)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine10.TabIndex = 49
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine9.Location = New System.Drawing.Point(599, 392)
        Me.JalnorexLine9.Name = "JalnorexLine9"

    End Sub

End Class
