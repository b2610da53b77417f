Partial Class frmShz10PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblYago1
        '
        Me.lblYago1.Location = New System.Drawing.Point(5, 128)
        Me.lblYago1.Name = "lblYago1"
        Me.lblYago1.Size = New System.Drawing.Size(91, 53)
        Me.lblYago1.TabIndex = 877
        Me.lblYago1.Text = "(フリガナ)名　　　称又 は 屋号"
        '
        'lblNozeichiTel1
        '
        Appearance149.TextHAlignAsString = "Center"
        Appearance149.TextVAlignAsString = "Bottom"
        Me.lblNozeichiTel1.Appearance = Appearance149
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
        Appearance151.BorderColor = System.Drawing.Color.Black
        Appearance151.TextHAlignAsString = "Right"
        Appearance151.TextVAlignAsString = "Bottom"
        Me.lblNozeichi2.Appearance = Appearance151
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
        Appearance147.BorderColor = System.Drawing.Color.Black
        Appearance147.TextHAlignAsString = "Center"
        Appearance147.TextVAlignAsString = "Middle"
        Me.lblNozeichi1.Appearance = Appearance147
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
        Appearance148.BorderColor = System.Drawing.Color.Black
        Appearance148.TextHAlignAsString = "Right"
        Appearance148.TextVAlignAsString = "Middle"
        Me.lblZeimuShochoName.Appearance = Appearance148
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
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTopLine
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(447, 273)
        Me.JalnorexLine2.TabIndex = 0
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
        Me.pnlNengappi.Controls.Add(Me.lblShinkokushoTitle1)
        Me.pnlNengappi.Controls.Add(Me.lblToKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblFromKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblShinkokushoTitle2)
        Me.pnlNengappi.Location = New System.Drawing.Point(5, 413)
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
        'cboShinkokushoKbn
        '
        Me.cboShinkokushoKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Default]
        Me.cboShinkokushoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShinkokushoKbn.Font = CType(New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), System.Drawing.Font)
        Me.cboShinkokushoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShinkokushoKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "確定", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "中間", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正確定", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正中間", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShinkokushoKbn.Location = New System.Drawing.Point(328, 37)
        Me.cboShinkokushoKbn.Name = "cboShinkokushoKbn"
        Me.cboShinkokushoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabReverse})
        Me.cboShinkokushoKbn.Size = New System.Drawing.Size(93, 21)
        Me.cboShinkokushoKbn.TabIndex = 2
        Me.cboShinkokushoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboShinkokushoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShinkokushoKbn.Value = CType("", Object)
        '
        'lblChukanShinkokuKikan3
        '
        Appearance152.TextHAlignAsString = "Center"
        Appearance152.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan3.Appearance = Appearance152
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
        Appearance150.TextHAlignAsString = "Center"
        Appearance150.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan2.Appearance = Appearance150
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
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan1.Appearance = Appearance69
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
        Appearance178.BorderColor = System.Drawing.SystemColors.Control
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Bottom"
        Me.lblShinkokushoTitle1.Appearance = Appearance178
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
        Appearance179.BorderColor = System.Drawing.SystemColors.Control
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Top"
        Me.lblShinkokushoTitle2.Appearance = Appearance179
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
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25No)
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
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24No)
        Me.pnlLeft1.Controls.Add(Me.lblBango24)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango23)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23No)
        Me.pnlLeft1.Controls.Add(Me.lblBango22)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku23No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22No)
        Me.pnlLeft1.Controls.Add(Me.lblBango21)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku21No)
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
        Me.pnlLeft1.Controls.Add(Me.lblBango12)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku13No)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft1.Controls.Add(Me.lblKeta)
        Me.pnlLeft1.Controls.Add(Me.lblBango11)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango10)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango9)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9x1)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku4)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku3)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku2)
        Me.pnlLeft1.Controls.Add(Me.lblBango7)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8x1)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku7)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango6)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango5)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5No)
        Me.pnlLeft1.Controls.Add(Me.DeductionAmountLabel)
        Me.pnlLeft1.Controls.Add(Me.lblBango4)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku4No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku4x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango3)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku3No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku3x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku2No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku2x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku1No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku1x1)
        Me.pnlLeft1.Controls.Add(Me.lblShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine4)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine11)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine10)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine8)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine7)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine5)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku21No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku22No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku24No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku25No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine33)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine34)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine35)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine22)
        Me.pnlLeft1.Location = New System.Drawing.Point(8, 497)
        Me.pnlLeft1.Name = "pnlLeft1"
        Me.pnlLeft1.Size = New System.Drawing.Size(415, 766)
        Me.pnlLeft1.TabIndex = 6
        '
        'txtIppanKingaku6
        '
        Me.txtIppanKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Terminator
        Me.txtIppanKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku6.Location = New System.Drawing.Point(216, 170)
        Me.txtIppanKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku6.Name = "txtIppanKingaku6"
        Me.txtIppanKingaku6.ReadOnly = True
        Me.txtIppanKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabReverse})
        Me.txtIppanKingaku6.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku6.TabIndex = 5
        Me.txtIppanKingaku6.Value = Nothing
        '
        'txtIppanKingaku5
        '
        Me.txtIppanKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Terminator
        Me.txtIppanKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku5.Location = New System.Drawing.Point(216, 143)
        Me.txtIppanKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku5.Name = "txtIppanKingaku5"
        Me.txtIppanKingaku5.ReadOnly = True
        Me.txtIppanKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabReverse})
        Me.txtIppanKingaku5.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku5.TabIndex = 4
        Me.txtIppanKingaku5.Value = Nothing
        '
        'lblIppanKingaku23x3
        '
        Me.lblIppanKingaku23x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku23x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku23x3.IsEllipse = True
        Me.lblIppanKingaku23x3.Location = New System.Drawing.Point(75, 685)
        Me.lblIppanKingaku23x3.Name = "lblIppanKingaku23x3"
        Me.lblIppanKingaku23x3.Size = New System.Drawing.Size(13, 13)
        Me.lblIppanKingaku23x3.TabIndex = 1322
        Me.lblIppanKingaku23x3.TabStop = False
        Me.lblIppanKingaku23x3.Text = "21"
        Me.lblIppanKingaku23x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIppanKingaku23x2
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Top"
        Me.lblIppanKingaku23x2.Appearance = Appearance114
        Me.lblIppanKingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23x2.JustifyPaddingLeft = 10
        Me.lblIppanKingaku23x2.JustifyPaddingRight = 10
        Me.lblIppanKingaku23x2.Location = New System.Drawing.Point(6, 685)
        Me.lblIppanKingaku23x2.Name = "lblIppanKingaku23x2"
        Me.lblIppanKingaku23x2.Size = New System.Drawing.Size(178, 15)
        Me.lblIppanKingaku23x2.TabIndex = 1356
        Me.lblIppanKingaku23x2.Text = "(　－⑳)"

    End Sub

End Class
