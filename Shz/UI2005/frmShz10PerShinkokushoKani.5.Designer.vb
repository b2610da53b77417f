Partial Class frmShz10PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblDaihyoshaName2
        '
        Me.lblDaihyoshaName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName2.JustifyPaddingLeft = 10
        Me.lblDaihyoshaName2.JustifyPaddingRight = 10
        Me.lblDaihyoshaName2.Location = New System.Drawing.Point(95, 219)
        Me.lblDaihyoshaName2.Name = "lblDaihyoshaName2"
        Me.lblDaihyoshaName2.Size = New System.Drawing.Size(353, 53)
        Me.lblDaihyoshaName2.TabIndex = 883
        '
        'lblDaihyoshaName1
        '
        appearance47.BorderColor = System.Drawing.Color.Black
        appearance47.TextHAlignAsString = "Center"
        appearance47.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaName1.Appearance = appearance47
        Me.lblDaihyoshaName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDaihyoshaName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName1.JustifyPaddingLeft = 10
        Me.lblDaihyoshaName1.JustifyPaddingRight = 10
        Me.lblDaihyoshaName1.Location = New System.Drawing.Point(5, 219)
        Me.lblDaihyoshaName1.Name = "lblDaihyoshaName1"
        Me.lblDaihyoshaName1.Size = New System.Drawing.Size(91, 53)
        Me.lblDaihyoshaName1.TabIndex = 882
        Me.lblDaihyoshaName1.Text = "(フリガナ)代表者氏名又 は 氏名"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedLineH
        Me.JalnorexLine1.Location = New System.Drawing.Point(96, 152)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(351, 1)
        Me.JalnorexLine1.TabIndex = 879
        Me.JalnorexLine1.TabStop = False
        '
        'lblYago2
        '
        appearance48.BorderColor = System.Drawing.Color.Black
        appearance48.TextHAlignAsString = "Right"
        appearance48.TextVAlignAsString = "Bottom"
        Me.lblYago2.Appearance = appearance48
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
        appearance8.BorderColor = System.Drawing.Color.Black
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblYago1.Appearance = appearance8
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
        'lblNozeichiTel
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Bottom"
        Me.lblNozeichiTel.Appearance = appearance4
        Me.lblNozeichiTel.AutoSize = True
        Me.lblNozeichiTel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichiTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiTel.Location = New System.Drawing.Point(196, 108)
        Me.lblNozeichiTel.Name = "lblNozeichiTel"
        Me.lblNozeichiTel.Size = New System.Drawing.Size(75, 17)
        Me.lblNozeichiTel.TabIndex = 874
        Me.lblNozeichiTel.Text = "(電話番号"
        '
        'lblNozeichi2
        '
        appearance5.BorderColor = System.Drawing.Color.Black
        appearance5.TextHAlignAsString = "Right"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblNozeichi2.Appearance = appearance5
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
        appearance6.BorderColor = System.Drawing.Color.Black
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblNozeichi1.Appearance = appearance6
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
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Right"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblZeimuShochoName.Appearance = appearance7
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
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(447, 273)
        Me.JalnorexLine2.TabIndex = 2
        Me.JalnorexLine2.TabStop = False
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtToChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.txtFromChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.txtToKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.txtFromKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.cboShinkokushoKbn)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan3)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan2)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan1)
        Me.pnlNengappi.Controls.Add(Me.lblToChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.lblFromChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.lblToKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblFromKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblShinkokushoTitle1)
        Me.pnlNengappi.Controls.Add(Me.lblShinkokushoTitle2)
        Me.pnlNengappi.Location = New System.Drawing.Point(8, 413)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(812, 80)
        Me.pnlNengappi.TabIndex = 6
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
        'cboShinkokushoKbn
        '
        Me.cboShinkokushoKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Both
        Me.cboShinkokushoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShinkokushoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShinkokushoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShinkokushoKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "確定", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "中間", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正確定", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正中間", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShinkokushoKbn.Location = New System.Drawing.Point(328, 37)
        Me.cboShinkokushoKbn.Name = "cboShinkokushoKbn"
        Me.cboShinkokushoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShinkokushoKbn.Size = New System.Drawing.Size(93, 21)
        Me.cboShinkokushoKbn.TabIndex = 2
        Me.cboShinkokushoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cboShinkokushoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboShinkokushoKbn.Value = ""
        '
        'lblChukanShinkokuKikan3
        '
        appearance76.TextHAlignAsString = "Center"
        appearance76.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan3.Appearance = appearance76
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
        appearance77.TextHAlignAsString = "Center"
        appearance77.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan2.Appearance = appearance77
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
        appearance79.TextHAlignAsString = "Center"
        appearance79.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan1.Appearance = appearance79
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
        'lblShinkokushoTitle1
        '
        appearance1.BorderColor = System.Drawing.SystemColors.Control
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Bottom"
        Me.lblShinkokushoTitle1.Appearance = appearance1
        Me.lblShinkokushoTitle1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShinkokushoTitle1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoTitle1.JustifyFull = True
        Me.lblShinkokushoTitle1.JustifyPaddingLeft = 1
        Me.lblShinkokushoTitle1.JustifyPaddingRight = 1
        Me.lblShinkokushoTitle1.Location = New System.Drawing.Point(253, 20)
        Me.lblShinkokushoTitle1.Name = "lblShinkokushoTitle1"
        Me.lblShinkokushoTitle1.Size = New System.Drawing.Size(226, 17)
        Me.lblShinkokushoTitle1.TabIndex = 885
        Me.lblShinkokushoTitle1.Text = "課税期間分の消費税及び地方"
        '
        'lblShinkokushoTitle2
        '
        appearance2.BorderColor = System.Drawing.SystemColors.Control
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Top"
        Me.lblShinkokushoTitle2.Appearance = appearance2
        Me.lblShinkokushoTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShinkokushoTitle2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoTitle2.JustifyPaddingLeft = 10
        Me.lblShinkokushoTitle2.JustifyPaddingRight = 10
        Me.lblShinkokushoTitle2.Location = New System.Drawing.Point(253, 40)
        Me.lblShinkokushoTitle2.Name = "lblShinkokushoTitle2"
        Me.lblShinkokushoTitle2.Size = New System.Drawing.Size(226, 17)
        Me.lblShinkokushoTitle2.TabIndex = 886
        Me.lblShinkokushoTitle2.Text = "消費税の(　　　　　　)申告書"
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.lblKozaDoiKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine58)
        Me.pnlRight.Controls.Add(Me.chkKozaDoiKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine83)
        Me.pnlRight.Controls.Add(Me.JalnorexLine63)
        Me.pnlRight.Controls.Add(Me.JalnorexLine64)
        Me.pnlRight.Controls.Add(Me.JalnorexLine54)
        Me.pnlRight.Controls.Add(Me.pnlKojiShinkoKijun)
        Me.pnlRight.Controls.Add(Me.pnlTokurei)
        Me.pnlRight.Controls.Add(Me.pnlGenkinShugi)
        Me.pnlRight.Controls.Add(Me.pnlNobebaraiKijun)
        Me.pnlRight.Controls.Add(Me.pnlKappuKijun)
        Me.pnlRight.Controls.Add(Me.lblTokureiMuko)
        Me.pnlRight.Controls.Add(Me.lblTokureiYuko)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage6Rate)
        Me.pnlRight.Controls.Add(Me.JalnorexLine70)
        Me.pnlRight.Controls.Add(Me.lblTokurei2)
        Me.pnlRight.Controls.Add(Me.lblBango37)
        Me.pnlRight.Controls.Add(Me.lblTokurei1)
        Me.pnlRight.Controls.Add(Me.lblBangoSpace3)
        Me.pnlRight.Controls.Add(Me.cboBankName)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName1)
        Me.pnlRight.Controls.Add(Me.lblYokinNo1)
        Me.pnlRight.Controls.Add(Me.cboYokinName)
        Me.pnlRight.Controls.Add(Me.lblYokinName)
        Me.pnlRight.Controls.Add(Me.txtShitenName)
        Me.pnlRight.Controls.Add(Me.cboShitenKbn)
        Me.pnlRight.Controls.Add(Me.cboBankKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine25)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage5Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen5)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage4Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen4)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage3Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen3)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage2Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen2)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage6Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen6)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage1Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen1)
        Me.pnlRight.Controls.Add(Me.txtKozaBango)
        Me.pnlRight.Controls.Add(Me.JalnorexLine65)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu2)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu1)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu3)
        Me.pnlRight.Controls.Add(Me.txtYubinkyokuName)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName2)
        Me.pnlRight.Controls.Add(Me.txtYokinNo2)
        Me.pnlRight.Controls.Add(Me.txtYokinNo1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine60)
        Me.pnlRight.Controls.Add(Me.JalnorexLine59)
        Me.pnlRight.Controls.Add(Me.lblHaifun)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun2)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun2)
        Me.pnlRight.Controls.Add(Me.lblTokureitekiyo1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine48)
        Me.pnlRight.Controls.Add(Me.lblBango36)
        Me.pnlRight.Controls.Add(Me.JalnorexLine47)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage6Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage5Rate)
        Me.pnlRight.Controls.Add(Me.lblBango35)
        Me.pnlRight.Controls.Add(Me.JalnorexLine46)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage5Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage4Rate)
        Me.pnlRight.Controls.Add(Me.lblBango34)
        Me.pnlRight.Controls.Add(Me.JalnorexLine45)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage4Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage3Rate)
        Me.pnlRight.Controls.Add(Me.lblBango33)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage3Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage2Rate)
        Me.pnlRight.Controls.Add(Me.lblBango32)
        Me.pnlRight.Controls.Add(Me.JalnorexLine28)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage2Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage1Rate)
        Me.pnlRight.Controls.Add(Me.lblBango31)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage1Kingaku)
        Me.pnlRight.Controls.Add(Me.lblUriageWariai)
        Me.pnlRight.Controls.Add(Me.lblBangoSpace1)
        Me.pnlRight.Controls.Add(Me.lblTani)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriagedaka)
        Me.pnlRight.Controls.Add(Me.lblKbn)
        Me.pnlRight.Controls.Add(Me.lblJigyoKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine26)
        Me.pnlRight.Controls.Add(Me.lblKozaBango)
        Me.pnlRight.Controls.Add(Me.lblSankoJiko)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi2)
        Me.pnlRight.Controls.Add(Me.lblFukijiko)
        Me.pnlRight.Controls.Add(Me.lblBango30)
        Me.pnlRight.Controls.Add(Me.lblBango29)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi1)
        Me.pnlRight.Controls.Add(Me.lblBango28)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun1)
        Me.pnlRight.Controls.Add(Me.lblBango27)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun1)
        Me.pnlRight.Controls.Add(Me.lblBango26)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun1)
        Me.pnlRight.Controls.Add(Me.lblYokinNo2)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun2)
        Me.pnlRight.Controls.Add(Me.lblTokurei3)
        Me.pnlRight.Controls.Add(Me.chkTokureitekiyoMuko)
        Me.pnlRight.Controls.Add(Me.chkTokureitekiyoYuko)
        Me.pnlRight.Controls.Add(Me.lblTokureitekiyo2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine32)
        Me.pnlRight.Location = New System.Drawing.Point(432, 497)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(382, 705)
        Me.pnlRight.TabIndex = 9
        '
        'lblKozaDoiKbn
        '
        appearance3.TextHAlignAsString = "Left"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKozaDoiKbn.Appearance = appearance3
        Me.lblKozaDoiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaDoiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKozaDoiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaDoiKbn.Location = New System.Drawing.Point(54, 671)
        Me.lblKozaDoiKbn.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.lblKozaDoiKbn.Name = "lblKozaDoiKbn"
        Me.lblKozaDoiKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKozaDoiKbn.Size = New System.Drawing.Size(289, 26)
        Me.lblKozaDoiKbn.TabIndex = 1490
        Me.lblKozaDoiKbn.Text = "※公金受取口座に登録済みの口座を利用します。  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 「還付を受けようとする金融機関」は出力しません。"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedLineV
        Me.JalnorexLine58.Location = New System.Drawing.Point(37, 646)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 54)
        Me.JalnorexLine58.TabIndex = 1488
        Me.JalnorexLine58.TabStop = False
        '
        'chkKozaDoiKbn
        '
        appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance9.FontData.SizeInPoints = 11.0!
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.chkKozaDoiKbn.Appearance = appearance9
        Me.chkKozaDoiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKozaDoiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKozaDoiKbn.Location = New System.Drawing.Point(14, 650)
        Me.chkKozaDoiKbn.Name = "chkKozaDoiKbn"
        Me.chkKozaDoiKbn.Size = New System.Drawing.Size(300, 23)
        Me.chkKozaDoiKbn.TabIndex = 1491
        Me.chkKozaDoiKbn.Text = "（個 人 の 方）公 金 受 取 口 座 の 利 用"
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine83.Location = New System.Drawing.Point(5, 646)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(345, 53)
        Me.JalnorexLine83.TabIndex = 1489
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedLineV
        Me.JalnorexLine63.Location = New System.Drawing.Point(320, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine63.TabIndex = 1403
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedLineV
        Me.JalnorexLine64.Location = New System.Drawing.Point(252, 2)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine64.TabIndex = 1366
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedLineV
        Me.JalnorexLine54.Location = New System.Drawing.Point(282, 2)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine54.TabIndex = 1365
        Me.JalnorexLine54.TabStop = False
        '
        'pnlKojiShinkoKijun
        '
        Me.pnlKojiShinkoKijun.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKojiShinkoKijun.Controls.Add(Me.chkKojiShinkoKijunYuko)
        Me.pnlKojiShinkoKijun.Controls.Add(Me.chkKojiShinkoKijunMuko)
        Me.pnlKojiShinkoKijun.Location = New System.Drawing.Point(217, 62)
        Me.pnlKojiShinkoKijun.Name = "pnlKojiShinkoKijun"
        Me.pnlKojiShinkoKijun.Size = New System.Drawing.Size(132, 28)
        Me.pnlKojiShinkoKijun.TabIndex = 2
        '
        'chkKojiShinkoKijunYuko
        '
        appearance78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance78.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance78.FontData.SizeInPoints = 11.0!
        appearance78.TextHAlignAsString = "Right"
        appearance78.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunYuko.Appearance = appearance78
        Me.chkKojiShinkoKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.Location = New System.Drawing.Point(11, 3)
        Me.chkKojiShinkoKijunYuko.Name = "chkKojiShinkoKijunYuko"
    End Sub

#End Region

End Class
