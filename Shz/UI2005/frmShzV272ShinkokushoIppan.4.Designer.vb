Partial Public Class frmShzV272ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKojinHojinNumber2
        '
        Me.lblKojinHojinNumber2.JustifyPaddingLeft = 10
        Me.lblKojinHojinNumber2.JustifyPaddingRight = 10
        Me.lblKojinHojinNumber2.Location = New System.Drawing.Point(95, 180)
        Me.lblKojinHojinNumber2.Name = "lblKojinHojinNumber2"
        Me.lblKojinHojinNumber2.Size = New System.Drawing.Size(353, 36)
        Me.lblKojinHojinNumber2.TabIndex = 1209
        '
        'pnlNozeichiAddressInyoMoto
        '
        Me.pnlNozeichiAddressInyoMoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optNozeichiAddressInyoMotoKbn0)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.optNozeichiAddressInyoMotoKbn1)
        Me.pnlNozeichiAddressInyoMoto.Controls.Add(Me.lblNozeichiAddressInyoMoto)
        Me.pnlNozeichiAddressInyoMoto.Location = New System.Drawing.Point(102, 34)
        Me.pnlNozeichiAddressInyoMoto.Name = "pnlNozeichiAddressInyoMoto"
        Me.pnlNozeichiAddressInyoMoto.Size = New System.Drawing.Size(332, 24)
        Me.pnlNozeichiAddressInyoMoto.TabIndex = 1
        '
        'optNozeichiAddressInyoMotoKbn0
        '
        Me.optNozeichiAddressInyoMotoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn0.Location = New System.Drawing.Point(225, 3)
        Me.optNozeichiAddressInyoMotoKbn0.Name = "optNozeichiAddressInyoMotoKbn0"
        Me.optNozeichiAddressInyoMotoKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNozeichiAddressInyoMotoKbn0.TabIndex = 1
        Me.optNozeichiAddressInyoMotoKbn0.Text = "納税者住所"
        '
        'optNozeichiAddressInyoMotoKbn1
        '
        Me.optNozeichiAddressInyoMotoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNozeichiAddressInyoMotoKbn1.Location = New System.Drawing.Point(108, 3)
        Me.optNozeichiAddressInyoMotoKbn1.Name = "optNozeichiAddressInyoMotoKbn1"
        Me.optNozeichiAddressInyoMotoKbn1.Size = New System.Drawing.Size(112, 20)
        Me.optNozeichiAddressInyoMotoKbn1.TabIndex = 0
        Me.optNozeichiAddressInyoMotoKbn1.Text = "事業所所在地"
        '
        'lblNozeichiAddressInyoMoto
        '
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblNozeichiAddressInyoMoto.Appearance = Appearance117
        Me.lblNozeichiAddressInyoMoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiAddressInyoMoto.Location = New System.Drawing.Point(5, 3)
        Me.lblNozeichiAddressInyoMoto.Name = "lblNozeichiAddressInyoMoto"
        Me.lblNozeichiAddressInyoMoto.Size = New System.Drawing.Size(119, 20)
        Me.lblNozeichiAddressInyoMoto.TabIndex = 834
        Me.lblNozeichiAddressInyoMoto.Text = "納税地引用元："
        '
        'txtNozeichiAddress2
        '
        Me.txtNozeichiAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress2.Location = New System.Drawing.Point(102, 80)
        Me.txtNozeichiAddress2.MaxHistoryCount = 0
        Me.txtNozeichiAddress2.MaxLength = 40
        Me.txtNozeichiAddress2.Name = "txtNozeichiAddress2"
        Me.txtNozeichiAddress2.ReadOnly = True
        Me.txtNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNozeichiAddress2.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress2.TabIndex = 3
        Me.txtNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYago
        '
        Me.txtYago.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYago.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYago.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYago.Location = New System.Drawing.Point(102, 156)
        Me.txtYago.MaxHistoryCount = 0
        Me.txtYago.MaxLength = 40
        Me.txtYago.Name = "txtYago"
        Me.txtYago.ReadOnly = True
        Me.txtYago.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYago.Size = New System.Drawing.Size(332, 21)
        Me.txtYago.TabIndex = 5
        Me.txtYago.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYago.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYagoFurigana
        '
        Me.txtYagoFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYagoFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYagoFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtYagoFurigana.Location = New System.Drawing.Point(102, 131)
        Me.txtYagoFurigana.MaxHistoryCount = 0
        Me.txtYagoFurigana.MaxLength = 40
        Me.txtYagoFurigana.Name = "txtYagoFurigana"
        Me.txtYagoFurigana.ReadOnly = True
        Me.txtYagoFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYagoFurigana.Size = New System.Drawing.Size(332, 19)
        Me.txtYagoFurigana.TabIndex = 6
        Me.txtYagoFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYagoFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNozeichiAddress1
        '
        Me.txtNozeichiAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress1.Location = New System.Drawing.Point(102, 60)
        Me.txtNozeichiAddress1.MaxHistoryCount = 0
        Me.txtNozeichiAddress1.MaxLength = 40
        Me.txtNozeichiAddress1.Name = "txtNozeichiAddress1"
        Me.txtNozeichiAddress1.ReadOnly = True
        Me.txtNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNozeichiAddress1.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress1.TabIndex = 2
        Me.txtNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeimuShochoName
        '
        Me.txtZeimuShochoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimuShochoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimuShochoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimuShochoName.Location = New System.Drawing.Point(102, 7)
        Me.txtZeimuShochoName.MaxHistoryCount = 0
        Me.txtZeimuShochoName.MaxLength = 24
        Me.txtZeimuShochoName.Name = "txtZeimuShochoName"
        Me.txtZeimuShochoName.ReadOnly = True
        Me.txtZeimuShochoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeimuShochoName.Size = New System.Drawing.Size(198, 22)
        Me.txtZeimuShochoName.TabIndex = 0
        Me.txtZeimuShochoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeimuShochoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal_Dot
        Me.JalnorexLine1.Location = New System.Drawing.Point(96, 152)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine1.TabIndex = 879
        Me.JalnorexLine1.TabStop = False
        '
        'lblYago2
        '
        Appearance271.BorderColor = System.Drawing.Color.Black
        Appearance271.TextHAlignAsString = "Right"
        Appearance271.TextVAlignAsString = "Bottom"
        Me.lblYago2.Appearance = Appearance271
        Me.lblYago2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYago2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYago2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYago2.JustifyPaddingLeft = 10
        Me.lblYago2.JustifyPaddingRight = 10
        Me.lblYago2.Location = New System.Drawing.Point(95, 128)
        Me.lblYago2.Name = "lblYago2"
        Me.lblYago2.Size = New System.Drawing.Size(353, 53)
        Me.lblYago2.TabIndex = 878
        '
        'lblYago1
        '
        Appearance115.BorderColor = System.Drawing.Color.Black
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblYago1.Appearance = Appearance115
        Me.lblYago1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYago1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYago1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYago1.JustifyPaddingLeft = 10
        Me.lblYago1.JustifyPaddingRight = 10
        Me.lblYago1.Location = New System.Drawing.Point(5, 128)
        Me.lblYago1.Name = "lblYago1"
        Me.lblYago1.Size = New System.Drawing.Size(91, 53)
        Me.lblYago1.TabIndex = 877
        Me.lblYago1.Text = "(フリガナ)名　　　称又 は 屋号"
        '
        'lblNozeichiTel1
        '
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Bottom"
        Me.lblNozeichiTel1.Appearance = Appearance116
        Me.lblNozeichiTel1.AutoSize = True
        Me.lblNozeichiTel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichiTel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiTel1.Location = New System.Drawing.Point(196, 108)
        Me.lblNozeichiTel1.Name = "lblNozeichiTel1"
        Me.lblNozeichiTel1.Size = New System.Drawing.Size(75, 17)
        Me.lblNozeichiTel1.TabIndex = 874
        Me.lblNozeichiTel1.Text = "(電話番号"
        '
        'lblNozeichi2
        '
        Appearance100.BorderColor = System.Drawing.Color.Black
        Appearance100.TextHAlignAsString = "Right"
        Appearance100.TextVAlignAsString = "Bottom"
        Me.lblNozeichi2.Appearance = Appearance100
        Me.lblNozeichi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeichi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichi2.JustifyPaddingLeft = 10
        Me.lblNozeichi2.JustifyPaddingRight = 10
        Me.lblNozeichi2.Location = New System.Drawing.Point(95, 32)
        Me.lblNozeichi2.Name = "lblNozeichi2"
        Me.lblNozeichi2.Size = New System.Drawing.Size(353, 97)
        Me.lblNozeichi2.TabIndex = 873
        '
        'lblNozeichi1
        '
        Appearance96.BorderColor = System.Drawing.Color.Black
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblNozeichi1.Appearance = Appearance96
        Me.lblNozeichi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeichi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichi1.JustifyPaddingLeft = 10
        Me.lblNozeichi1.JustifyPaddingRight = 10
        Me.lblNozeichi1.Location = New System.Drawing.Point(5, 32)
        Me.lblNozeichi1.Name = "lblNozeichi1"
        Me.lblNozeichi1.Size = New System.Drawing.Size(91, 97)
        Me.lblNozeichi1.TabIndex = 866
        Me.lblNozeichi1.Text = "納　税　地"
        '
        'lblZeimuShochoName
        '
        Appearance97.BorderColor = System.Drawing.Color.Black
        Appearance97.TextHAlignAsString = "Right"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblZeimuShochoName.Appearance = Appearance97
        Me.lblZeimuShochoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimuShochoName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimuShochoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimuShochoName.Location = New System.Drawing.Point(5, 3)
        Me.lblZeimuShochoName.Name = "lblZeimuShochoName"
        Me.lblZeimuShochoName.Size = New System.Drawing.Size(443, 30)
        Me.lblZeimuShochoName.TabIndex = 865
        Me.lblZeimuShochoName.Text = "税務署長殿"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(447, 269)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtToChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.txtFromChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.txtToKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.txtFromKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.cboShinkokusho)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan3)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan2)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan1)
        Me.pnlNengappi.Controls.Add(Me.lblToChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.lblFromChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.lblShinkokushoTitle1)
        Me.pnlNengappi.Controls.Add(Me.lblToKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblFromKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblShinkokushoTitle2)
        Me.pnlNengappi.Location = New System.Drawing.Point(5, 368)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(816, 80)
        Me.pnlNengappi.TabIndex = 5
        '
        'txtToChukanShinkokuKikan
        '
        Me.txtToChukanShinkokuKikan.Day = 0
        Me.txtToChukanShinkokuKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToChukanShinkokuKikan.Era = "令和"
        Me.txtToChukanShinkokuKikan.EraNumber = 5
        Me.txtToChukanShinkokuKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtToChukanShinkokuKikan.EraSetting = True
        Me.txtToChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToChukanShinkokuKikan.Location = New System.Drawing.Point(624, 53)
        Me.txtToChukanShinkokuKikan.Month = 0
        Me.txtToChukanShinkokuKikan.Name = "txtToChukanShinkokuKikan"
        Me.txtToChukanShinkokuKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToChukanShinkokuKikan.TabIndex = 4
        Me.txtToChukanShinkokuKikan.Value = New Date(CType(0, Long))
        Me.txtToChukanShinkokuKikan.Year = 0
        '
        'txtFromChukanShinkokuKikan
        '
        Me.txtFromChukanShinkokuKikan.Day = 0
        Me.txtFromChukanShinkokuKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromChukanShinkokuKikan.Era = "令和"
        Me.txtFromChukanShinkokuKikan.EraNumber = 5
        Me.txtFromChukanShinkokuKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtFromChukanShinkokuKikan.EraSetting = True
        Me.txtFromChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromChukanShinkokuKikan.Location = New System.Drawing.Point(624, 6)
        Me.txtFromChukanShinkokuKikan.Month = 0
        Me.txtFromChukanShinkokuKikan.Name = "txtFromChukanShinkokuKikan"
        Me.txtFromChukanShinkokuKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromChukanShinkokuKikan.TabIndex = 3
        Me.txtFromChukanShinkokuKikan.Value = New Date(CType(0, Long))
        Me.txtFromChukanShinkokuKikan.Year = 0
        '
        'txtToKazeiKikan
        '
        Me.txtToKazeiKikan.Day = 0
        Me.txtToKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Era = "令和"
        Me.txtToKazeiKikan.EraNumber = 5
        Me.txtToKazeiKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtToKazeiKikan.EraSetting = True
        Me.txtToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToKazeiKikan.Location = New System.Drawing.Point(37, 53)
        Me.txtToKazeiKikan.Month = 0
        Me.txtToKazeiKikan.Name = "txtToKazeiKikan"
        Me.txtToKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToKazeiKikan.TabIndex = 1
        Me.txtToKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Year = 0
        '
        'txtFromKazeiKikan
        '
        Me.txtFromKazeiKikan.Day = 0
        Me.txtFromKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Era = "令和"
        Me.txtFromKazeiKikan.EraNumber = 5
        Me.txtFromKazeiKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.EraSetting = True
        Me.txtFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromKazeiKikan.Location = New System.Drawing.Point(37, 6)
        Me.txtFromKazeiKikan.Month = 0
        Me.txtFromKazeiKikan.Name = "txtFromKazeiKikan"
        Me.txtFromKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromKazeiKikan.TabIndex = 0
        Me.txtFromKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Year = 0
        '
        'cboShinkokusho
        '
        Me.cboShinkokusho.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboShinkokusho.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShinkokusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShinkokusho.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShinkokusho.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "確定", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "中間", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正確定", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正中間", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShinkokusho.Location = New System.Drawing.Point(328, 37)
        Me.cboShinkokusho.Name = "cboShinkokusho"
        Me.cboShinkokusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboShinkokusho.Size = New System.Drawing.Size(93, 21)
        Me.cboShinkokusho.TabIndex = 2
        Me.cboShinkokusho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboShinkokusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShinkokusho.Value = ""
        '
        'lblChukanShinkokuKikan3
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan3.Appearance = Appearance98
        Me.lblChukanShinkokuKikan3.AutoSize = True
        Me.lblChukanShinkokuKikan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan3.Location = New System.Drawing.Point(512, 55)
        Me.lblChukanShinkokuKikan3.Name = "lblChukanShinkokuKikan3"
        Me.lblChukanShinkokuKikan3.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan3.TabIndex = 883
        Me.lblChukanShinkokuKikan3.Text = "対象期間"
        '
        'lblChukanShinkokuKikan2
        '
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan2.Appearance = Appearance99
        Me.lblChukanShinkokuKikan2.AutoSize = True
        Me.lblChukanShinkokuKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan2.Location = New System.Drawing.Point(512, 32)
        Me.lblChukanShinkokuKikan2.Name = "lblChukanShinkokuKikan2"
        Me.lblChukanShinkokuKikan2.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan2.TabIndex = 882
        Me.lblChukanShinkokuKikan2.Text = "の場合の"
        '
        'lblChukanShinkokuKikan1
        '
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan1.Appearance = Appearance103
        Me.lblChukanShinkokuKikan1.AutoSize = True
        Me.lblChukanShinkokuKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan1.Location = New System.Drawing.Point(512, 8)
        Me.lblChukanShinkokuKikan1.Name = "lblChukanShinkokuKikan1"
        Me.lblChukanShinkokuKikan1.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan1.TabIndex = 881
        Me.lblChukanShinkokuKikan1.Text = "中間申告"
        '
        'lblToChukanShinkokuKikan
        '
        Me.lblToChukanShinkokuKikan.AutoSize = True
        Me.lblToChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToChukanShinkokuKikan.Location = New System.Drawing.Point(600, 55)
        Me.lblToChukanShinkokuKikan.Name = "lblToChukanShinkokuKikan"
        Me.lblToChukanShinkokuKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblToChukanShinkokuKikan.TabIndex = 880
        Me.lblToChukanShinkokuKikan.Text = "至"
        '
        'lblFromChukanShinkokuKikan
        '
        Me.lblFromChukanShinkokuKikan.AutoSize = True
        Me.lblFromChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromChukanShinkokuKikan.Location = New System.Drawing.Point(600, 8)
        Me.lblFromChukanShinkokuKikan.Name = "lblFromChukanShinkokuKikan"
        Me.lblFromChukanShinkokuKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblFromChukanShinkokuKikan.TabIndex = 879
        Me.lblFromChukanShinkokuKikan.Text = "自"
        '
        'lblShinkokushoTitle1
        '
        Appearance102.BorderColor = System.Drawing.SystemColors.Control
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Bottom"
        Me.lblShinkokushoTitle1.Appearance = Appearance102
        Me.lblShinkokushoTitle1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShinkokushoTitle1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoTitle1.JustifyFull = True
        Me.lblShinkokushoTitle1.JustifyPaddingLeft = 1
        Me.lblShinkokushoTitle1.JustifyPaddingRight = 1
        Me.lblShinkokushoTitle1.Location = New System.Drawing.Point(253, 20)
        Me.lblShinkokushoTitle1.Name = "lblShinkokushoTitle1"
        Me.lblShinkokushoTitle1.Size = New System.Drawing.Size(226, 17)
        Me.lblShinkokushoTitle1.TabIndex = 878
        Me.lblShinkokushoTitle1.Text = "課税期間分の消費税及び地方"
        '
        'lblToKazeiKikan
        '
        Me.lblToKazeiKikan.AutoSize = True
        Me.lblToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToKazeiKikan.Location = New System.Drawing.Point(8, 55)
        Me.lblToKazeiKikan.Name = "lblToKazeiKikan"
        Me.lblToKazeiKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblToKazeiKikan.TabIndex = 820
        Me.lblToKazeiKikan.Text = "至"
        '
        'lblFromKazeiKikan
        '
        Me.lblFromKazeiKikan.AutoSize = True
        Me.lblFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromKazeiKikan.Location = New System.Drawing.Point(8, 8)
        Me.lblFromKazeiKikan.Name = "lblFromKazeiKikan"
        Me.lblFromKazeiKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblFromKazeiKikan.TabIndex = 10
        Me.lblFromKazeiKikan.Text = "自"
        '
        'lblShinkokushoTitle2
        '
        Appearance101.BorderColor = System.Drawing.SystemColors.Control
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Top"
        Me.lblShinkokushoTitle2.Appearance = Appearance101
        Me.lblShinkokushoTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShinkokushoTitle2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoTitle2.JustifyPaddingLeft = 10
        Me.lblShinkokushoTitle2.JustifyPaddingRight = 10
        Me.lblShinkokushoTitle2.Location = New System.Drawing.Point(253, 40)
        Me.lblShinkokushoTitle2.Name = "lblShinkokushoTitle2"
        Me.lblShinkokushoTitle2.Size = New System.Drawing.Size(226, 17)
        Me.lblShinkokushoTitle2.TabIndex = 884
        Me.lblShinkokushoTitle2.Text = "消費税の(　　　　　　)申告書"
        '
        'pnlLeft1
        '
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku6)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku5)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x3)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine71)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x3)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine70)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine69)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25x2)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku18)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku17)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku14)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku23)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku20)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku22)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku25)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku21)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku24)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku19)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku12)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku11)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku10)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine44)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine43)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine42)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine41)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine40)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine39)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine38)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine37)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine36)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine30)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango24)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango23)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x4)
        Me.pnlLeft1.Controls.Add(Me.lblBango22)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku23No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x4)
        Me.pnlLeft1.Controls.Add(Me.lblBango21)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku21x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango20)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku21x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku20No)
        Me.pnlLeft1.Controls.Add(Me.lblBango18)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku19No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine16)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku20x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku19x1)
        Me.pnlLeft1.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlLeft1.Controls.Add(Me.lblBango17)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku18No)
        Me.pnlLeft1.Controls.Add(Me.lblBango16)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku17No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine15)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku18x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku17x1)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKazeihyojun)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku16)
        Me.pnlLeft1.Controls.Add(Me.lblBango15)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku16No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine14)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku15)
        Me.pnlLeft1.Controls.Add(Me.lblBango14)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku15No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku16x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku15x1)
        Me.pnlLeft1.Controls.Add(Me.lblKazeiuriageWariai1)
        Me.pnlLeft1.Controls.Add(Me.lblBango13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku14No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku14x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku13x1)
    End Sub

End Class
