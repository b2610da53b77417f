Partial Class frmShz10PerKazeiNogyo
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''InitializeComponent メソッド
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance602 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance601 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance593 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance592 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance585 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtNogyoKazei2KajiC
        '
        Me.txtNogyoKazei2KajiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2KajiC.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNogyoKazei2KajiC.Location = New System.Drawing.Point(462, 140)
        Me.txtNogyoKazei2KajiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2KajiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2KajiC.Name = "txtNogyoKazei2KajiC"
        Me.txtNogyoKazei2KajiC.ReadOnly = True
        Me.txtNogyoKazei2KajiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei2KajiC.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei2KajiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei2KajiC.TabIndex = 7
        Me.txtNogyoKazei2KajiC.TabStop = False
        Me.txtNogyoKazei2KajiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei2KajiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei2KajiC.Value = Nothing
        '
        'lblNosanButsuTanaoroshidaka2
        '
        Appearance602.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance602.TextVAlignAsString = "Top"
        Me.lblNosanButsuTanaoroshidaka2.Appearance = Appearance602
        Me.lblNosanButsuTanaoroshidaka2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanButsuTanaoroshidaka2.JustifyFull = True
        Me.lblNosanButsuTanaoroshidaka2.JustifyPaddingLeft = 2
        Me.lblNosanButsuTanaoroshidaka2.JustifyPaddingRight = 20
        Me.lblNosanButsuTanaoroshidaka2.Location = New System.Drawing.Point(28, 378)
        Me.lblNosanButsuTanaoroshidaka2.Name = "lblNosanButsuTanaoroshidaka2"
        Me.lblNosanButsuTanaoroshidaka2.Size = New System.Drawing.Size(83, 40)
        Me.lblNosanButsuTanaoroshidaka2.TabIndex = 1210
        Me.lblNosanButsuTanaoroshidaka2.Text = "棚卸高"
        '
        'lblNosanButsuTanaoroshidaka1
        '
        Appearance601.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance601.TextVAlignAsString = "Bottom"
        Me.lblNosanButsuTanaoroshidaka1.Appearance = Appearance601
        Me.lblNosanButsuTanaoroshidaka1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNosanButsuTanaoroshidaka1.JustifyFull = True
        Me.lblNosanButsuTanaoroshidaka1.JustifyPaddingLeft = 2
        Me.lblNosanButsuTanaoroshidaka1.JustifyPaddingRight = 2
        Me.lblNosanButsuTanaoroshidaka1.Location = New System.Drawing.Point(28, 337)
        Me.lblNosanButsuTanaoroshidaka1.Name = "lblNosanButsuTanaoroshidaka1"
        Me.lblNosanButsuTanaoroshidaka1.Size = New System.Drawing.Size(83, 40)
        Me.lblNosanButsuTanaoroshidaka1.TabIndex = 1209
        Me.lblNosanButsuTanaoroshidaka1.Text = "農産物の"
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.Location = New System.Drawing.Point(111, 337)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine92.TabIndex = 1208
        Me.JalnorexLine92.TabStop = False
        '
        'lblNogyoKazeiMisei
        '
        Appearance593.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance593.TextVAlignAsString = "Middle"
        Me.lblNogyoKazeiMisei.Appearance = Appearance593
        Me.lblNogyoKazeiMisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazeiMisei.JustifyFull = True
        Me.lblNogyoKazeiMisei.JustifyPaddingLeft = 2
        Me.lblNogyoKazeiMisei.JustifyPaddingRight = 2
        Me.lblNogyoKazeiMisei.Location = New System.Drawing.Point(28, 255)
        Me.lblNogyoKazeiMisei.Name = "lblNogyoKazeiMisei"
        Me.lblNogyoKazeiMisei.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazeiMisei.TabIndex = 1207
        Me.lblNogyoKazeiMisei.Text = "未成熟果樹収入"
        '
        'lblNogyoKazei2x2
        '
        Appearance592.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance592.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei2x2.Appearance = Appearance592
        Me.lblNogyoKazei2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei2x2.JustifyFull = True
        Me.lblNogyoKazei2x2.JustifyPaddingLeft = 2
        Me.lblNogyoKazei2x2.JustifyPaddingRight = 2
        Me.lblNogyoKazei2x2.Location = New System.Drawing.Point(28, 173)
        Me.lblNogyoKazei2x2.Name = "lblNogyoKazei2x2"
        Me.lblNogyoKazei2x2.Size = New System.Drawing.Size(83, 40)
        Me.lblNogyoKazei2x2.TabIndex = 1206
        Me.lblNogyoKazei2x2.Text = "事業消費"
        '
        'lblNogyoKazei2x3
        '
        Appearance585.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance585.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei2x3.Appearance = Appearance585
        Me.lblNogyoKazei2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei2x3.JustifyFull = True
        Me.lblNogyoKazei2x3.JustifyPaddingLeft = 2
        Me.lblNogyoKazei2x3.JustifyPaddingRight = 2
        Me.lblNogyoKazei2x3.Location = New System.Drawing.Point(112, 132)
        Me.lblNogyoKazei2x3.Name = "lblNogyoKazei2x3"
        Me.lblNogyoKazei2x3.Size = New System.Drawing.Size(39, 81)
        Me.lblNogyoKazei2x3.TabIndex = 1204
        Me.lblNogyoKazei2x3.Text = "金額"
        '
        'lblNogyoKazei2x1
        '
        Appearance209.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance209.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei2x1.Appearance = Appearance209
        Me.lblNogyoKazei2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei2x1.JustifyFull = True
        Me.lblNogyoKazei2x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei2x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei2x1.Location = New System.Drawing.Point(28, 132)
        Me.lblNogyoKazei2x1.Name = "lblNogyoKazei2x1"
        Me.lblNogyoKazei2x1.Size = New System.Drawing.Size(83, 40)
        Me.lblNogyoKazei2x1.TabIndex = 900
        Me.lblNogyoKazei2x1.Text = "家事消費"
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine91.Location = New System.Drawing.Point(111, 132)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine91.TabIndex = 1205
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(27, 131)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine16.TabIndex = 910
        Me.JalnorexLine16.TabStop = False
        '
        'lblNogyoKazei1x1
        '
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei1x1.Appearance = Appearance46
        Me.lblNogyoKazei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei1x1.JustifyFull = True
        Me.lblNogyoKazei1x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei1x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei1x1.Location = New System.Drawing.Point(28, 92)
        Me.lblNogyoKazei1x1.Name = "lblNogyoKazei1x1"
        Me.lblNogyoKazei1x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei1x1.TabIndex = 1203
        Me.lblNogyoKazei1x1.Text = "販売金額"
        '
        'lblNogyoKazei2x4
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei2x4.Appearance = Appearance45
        Me.lblNogyoKazei2x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei2x4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei2x4.Location = New System.Drawing.Point(152, 132)
        Me.lblNogyoKazei2x4.Name = "lblNogyoKazei2x4"
        Me.lblNogyoKazei2x4.Size = New System.Drawing.Size(21, 81)
        Me.lblNogyoKazei2x4.TabIndex = 939
        Me.lblNogyoKazei2x4.Text = "②"
        '
        'lblNogyoKazei3x1
        '
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei3x1.Appearance = Appearance43
        Me.lblNogyoKazei3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei3x1.JustifyFull = True
        Me.lblNogyoKazei3x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei3x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei3x1.Location = New System.Drawing.Point(28, 214)
        Me.lblNogyoKazei3x1.Name = "lblNogyoKazei3x1"
        Me.lblNogyoKazei3x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei3x1.TabIndex = 935
        Me.lblNogyoKazei3x1.Text = "雑収入"
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine90.Location = New System.Drawing.Point(27, 213)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine90.TabIndex = 1202
        Me.JalnorexLine90.TabStop = False
        '
        'lblNogyoKazei4x1
        '
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei4x1.Appearance = Appearance42
        Me.lblNogyoKazei4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei4x1.JustifyFull = True
        Me.lblNogyoKazei4x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei4x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei4x1.Location = New System.Drawing.Point(28, 296)
        Me.lblNogyoKazei4x1.Name = "lblNogyoKazei4x1"
        Me.lblNogyoKazei4x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei4x1.TabIndex = 936
        Me.lblNogyoKazei4x1.Text = "小計"
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine89.Location = New System.Drawing.Point(27, 295)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine89.TabIndex = 1201
        Me.JalnorexLine89.TabStop = False
        '
        'lblNogyoKazei6x1
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei6x1.Appearance = Appearance41
        Me.lblNogyoKazei6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei6x1.JustifyFull = True
        Me.lblNogyoKazei6x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei6x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei6x1.Location = New System.Drawing.Point(112, 378)
        Me.lblNogyoKazei6x1.Name = "lblNogyoKazei6x1"
        Me.lblNogyoKazei6x1.Size = New System.Drawing.Size(39, 40)
        Me.lblNogyoKazei6x1.TabIndex = 970
        Me.lblNogyoKazei6x1.Text = "期末"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine88.Location = New System.Drawing.Point(27, 1444)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine88.TabIndex = 1200
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine87.Location = New System.Drawing.Point(111, 1485)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(923, 1)
        Me.JalnorexLine87.TabIndex = 1199
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine86.Location = New System.Drawing.Point(27, 1526)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine86.TabIndex = 1198
        Me.JalnorexLine86.TabStop = False
        '
        'lblKeihi
        '
        Me.lblKeihi.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeihi.IsVertical = True
        Me.lblKeihi.Location = New System.Drawing.Point(7, 463)
        Me.lblKeihi.Name = "lblKeihi"
        Me.lblKeihi.Size = New System.Drawing.Size(15, 1143)
        Me.lblKeihi.TabIndex = 1197
        Me.lblKeihi.TabStop = False
        Me.lblKeihi.Text = "経　　　　　　　　　　　　　　　　　　　　　　　　　　　　　費"
        Me.lblKeihi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inner38
        Me.JalnorexLine84.Location = New System.Drawing.Point(746, 1610)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine84.TabIndex = 1196
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inner38
        Me.JalnorexLine83.Location = New System.Drawing.Point(604, 1610)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(141, 40)
        Me.JalnorexLine83.TabIndex = 1195
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inner38
        Me.JalnorexLine82.Location = New System.Drawing.Point(460, 1610)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(143, 40)
        Me.JalnorexLine82.TabIndex = 1194
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Inner38
        Me.JalnorexLine81.Location = New System.Drawing.Point(317, 1610)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine81.TabIndex = 1193
        Me.JalnorexLine81.TabStop = False
        '
        'txtNogyoKazei36A
        '
        Me.txtNogyoKazei36A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei36A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei36A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei36A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei36A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei36A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei36A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei36A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei36A.Location = New System.Drawing.Point(176, 1618)
        Me.txtNogyoKazei36A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei36A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei36A.Name = "txtNogyoKazei36A"
        Me.txtNogyoKazei36A.ReadOnly = True
        Me.txtNogyoKazei36A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei36A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei36A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei36A.TabIndex = 166
        Me.txtNogyoKazei36A.TabStop = False
        Me.txtNogyoKazei36A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei36A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei36A.Value = Nothing
        '
        'lblNogyoKazei36x3
        '
        Me.lblNogyoKazei36x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei36x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei36x3.IsEllipse = True
        Me.lblNogyoKazei36x3.Location = New System.Drawing.Point(156, 1624)
        Me.lblNogyoKazei36x3.Name = "lblNogyoKazei36x3"
        Me.lblNogyoKazei36x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei36x3.TabIndex = 1191
        Me.lblNogyoKazei36x3.TabStop = False
        Me.lblNogyoKazei36x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei36x2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei36x2.Appearance = Appearance31
        Me.lblNogyoKazei36x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei36x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei36x2.Location = New System.Drawing.Point(152, 1610)
        Me.lblNogyoKazei36x2.Name = "lblNogyoKazei36x2"
        Me.lblNogyoKazei36x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei36x2.TabIndex = 1190
        Me.lblNogyoKazei36x2.Text = "36"
        '
        'lblNogyoKazei36x1
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei36x1.Appearance = Appearance30
        Me.lblNogyoKazei36x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei36x1.JustifyFull = True
        Me.lblNogyoKazei36x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei36x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei36x1.Location = New System.Drawing.Point(2, 1610)
        Me.lblNogyoKazei36x1.Name = "lblNogyoKazei36x1"
        Me.lblNogyoKazei36x1.Size = New System.Drawing.Size(149, 40)
        Me.lblNogyoKazei36x1.TabIndex = 1189
        Me.lblNogyoKazei36x1.Text = "差引金額"
        '
        'txtNogyoKazei35A
        '
        Me.txtNogyoKazei35A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei35A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei35A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei35A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei35A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei35A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei35A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei35A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei35A.Location = New System.Drawing.Point(176, 1576)
        Me.txtNogyoKazei35A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei35A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei35A.Name = "txtNogyoKazei35A"
        Me.txtNogyoKazei35A.ReadOnly = True
        Me.txtNogyoKazei35A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei35A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei35A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei35A.TabIndex = 165
        Me.txtNogyoKazei35A.TabStop = False
        Me.txtNogyoKazei35A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei35A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei35A.Value = Nothing
        '
        'lblNogyoKazei35x3
        '
        Me.lblNogyoKazei35x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei35x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei35x3.IsEllipse = True
        Me.lblNogyoKazei35x3.Location = New System.Drawing.Point(156, 1582)
        Me.lblNogyoKazei35x3.Name = "lblNogyoKazei35x3"
        Me.lblNogyoKazei35x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei35x3.TabIndex = 1183
        Me.lblNogyoKazei35x3.TabStop = False
        Me.lblNogyoKazei35x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei35x2
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei35x2.Appearance = Appearance29
        Me.lblNogyoKazei35x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei35x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei35x2.Location = New System.Drawing.Point(152, 1568)
        Me.lblNogyoKazei35x2.Name = "lblNogyoKazei35x2"
        Me.lblNogyoKazei35x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei35x2.TabIndex = 1182
        Me.lblNogyoKazei35x2.Text = "35"
        '
        'lblNogyoKazei35x1
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei35x1.Appearance = Appearance13
        Me.lblNogyoKazei35x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei35x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei35x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei35x1.Location = New System.Drawing.Point(28, 1568)
        Me.lblNogyoKazei35x1.Name = "lblNogyoKazei35x1"
        Me.lblNogyoKazei35x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei35x1.TabIndex = 1181
        Me.lblNogyoKazei35x1.Text = "計"
        '
        'txtNogyoKazei31C
        '
        Me.txtNogyoKazei31C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei31C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31C.Location = New System.Drawing.Point(462, 1412)
        Me.txtNogyoKazei31C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31C.Name = "txtNogyoKazei31C"
        Me.txtNogyoKazei31C.ReadOnly = True
        Me.txtNogyoKazei31C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei31C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei31C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31C.TabIndex = 158
        Me.txtNogyoKazei31C.TabStop = False
        Me.txtNogyoKazei31C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei31C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei31C.Value = Nothing
        '
        'lblNogyoKazei31x3
        '
        Me.lblNogyoKazei31x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblNogyoKazei31x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKazei31x3.IsEllipse = True
        Me.lblNogyoKazei31x3.Location = New System.Drawing.Point(156, 1418)
        Me.lblNogyoKazei31x3.Name = "lblNogyoKazei31x3"
        Me.lblNogyoKazei31x3.Size = New System.Drawing.Size(13, 13)
        Me.lblNogyoKazei31x3.TabIndex = 1175
        Me.lblNogyoKazei31x3.TabStop = False
        Me.lblNogyoKazei31x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNogyoKazei31x2
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei31x2.Appearance = Appearance28
        Me.lblNogyoKazei31x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei31x2.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei31x2.Location = New System.Drawing.Point(152, 1404)
        Me.lblNogyoKazei31x2.Name = "lblNogyoKazei31x2"
        Me.lblNogyoKazei31x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei31x2.TabIndex = 1174
        Me.lblNogyoKazei31x2.Text = "31"
        '
        'lblNogyoKazei31x1
        '
        Appearance126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance126.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei31x1.Appearance = Appearance126
        Me.lblNogyoKazei31x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei31x1.JustifyFull = True
        Me.lblNogyoKazei31x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei31x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei31x1.Location = New System.Drawing.Point(28, 1404)
        Me.lblNogyoKazei31x1.Name = "lblNogyoKazei31x1"
        Me.lblNogyoKazei31x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei31x1.TabIndex = 1173
        Me.lblNogyoKazei31x1.Text = "小計"
        '
        'txtNogyoKazei30E
        '
        Me.txtNogyoKazei30E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei30E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei30E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei30E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei30E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei30E.Location = New System.Drawing.Point(748, 1371)
        Me.txtNogyoKazei30E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei30E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei30E.Name = "txtNogyoKazei30E"
        Me.txtNogyoKazei30E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei30E.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei30E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30E.TabIndex = 154
        Me.txtNogyoKazei30E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtNogyoKazei30E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNogyoKazei30E.Value = Nothing
        '
        'txtNogyoKazei30D
        '
        Me.txtNogyoKazei30D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei30D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei30D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei30D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei30D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei30D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei30D.Location = New System.Drawing.Point(606, 1371)
        Me.txtNogyoKazei30D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub

End Class
