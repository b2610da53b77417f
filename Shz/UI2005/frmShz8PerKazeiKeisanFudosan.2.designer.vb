Partial Public Class frmShz8PerKazeiKeisanFudosan
    Inherits frmShz8PerTreePageBase

    '**********************************************************************
    '*            ｺﾝﾎﾟｰﾈﾝﾄ初期化処理
    '**********************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHeaderD1
        '
        appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance1.TextHAlignAsString = "Right"
        appearance1.TextVAlignAsString = "Bottom"
        Me.lblHeaderD1.Appearance = appearance1
        Me.lblHeaderD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderD1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderD1.Location = New System.Drawing.Point(603, 2)
        Me.lblHeaderD1.Name = "lblHeaderD1"
        Me.lblHeaderD1.Size = New System.Drawing.Size(142, 16)
        Me.lblHeaderD1.TabIndex = 924
        Me.lblHeaderD1.Text = "Ｄ"
        '
        'lblHeaderD2
        '
        appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Bottom"
        Me.lblHeaderD2.Appearance = appearance25
        Me.lblHeaderD2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderD2.JustifyFull = true
        Me.lblHeaderD2.JustifyPaddingLeft = 35
        Me.lblHeaderD2.JustifyPaddingRight = 35
        Me.lblHeaderD2.Location = New System.Drawing.Point(603, 18)
        Me.lblHeaderD2.Name = "lblHeaderD2"
        Me.lblHeaderD2.Size = New System.Drawing.Size(142, 23)
        Me.lblHeaderD2.TabIndex = 11
        Me.lblHeaderD2.Text = "うち税率４％"
        '
        'lblHeaderD3
        '
        appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblHeaderD3.Appearance = appearance2
        Me.lblHeaderD3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderD3.JustifyFull = true
        Me.lblHeaderD3.JustifyPaddingLeft = 65
        Me.lblHeaderD3.JustifyPaddingRight = 35
        Me.lblHeaderD3.Location = New System.Drawing.Point(603, 41)
        Me.lblHeaderD3.Name = "lblHeaderD3"
        Me.lblHeaderD3.Size = New System.Drawing.Size(142, 23)
        Me.lblHeaderD3.TabIndex = 12
        Me.lblHeaderD3.Text = "適用分"
        '
        'lblHeaderE2
        '
        appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Bottom"
        Me.lblHeaderE2.Appearance = appearance3
        Me.lblHeaderE2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderE2.JustifyFull = true
        Me.lblHeaderE2.JustifyPaddingLeft = 32
        Me.lblHeaderE2.JustifyPaddingRight = 32
        Me.lblHeaderE2.Location = New System.Drawing.Point(745, 18)
        Me.lblHeaderE2.Name = "lblHeaderE2"
        Me.lblHeaderE2.Size = New System.Drawing.Size(142, 23)
        Me.lblHeaderE2.TabIndex = 14
        Me.lblHeaderE2.Text = "うち税率6.3％"
        '
        'lblHeaderE3
        '
        appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblHeaderE3.Appearance = appearance4
        Me.lblHeaderE3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderE3.JustifyFull = true
        Me.lblHeaderE3.JustifyPaddingLeft = 65
        Me.lblHeaderE3.JustifyPaddingRight = 32
        Me.lblHeaderE3.Location = New System.Drawing.Point(745, 41)
        Me.lblHeaderE3.Name = "lblHeaderE3"
        Me.lblHeaderE3.Size = New System.Drawing.Size(142, 23)
        Me.lblHeaderE3.TabIndex = 15
        Me.lblHeaderE3.Text = "適用分"
        '
        'lblHeaderE1
        '
        appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance5.TextHAlignAsString = "Right"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblHeaderE1.Appearance = appearance5
        Me.lblHeaderE1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderE1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderE1.Location = New System.Drawing.Point(745, 2)
        Me.lblHeaderE1.Name = "lblHeaderE1"
        Me.lblHeaderE1.Size = New System.Drawing.Size(142, 16)
        Me.lblHeaderE1.TabIndex = 929
        Me.lblHeaderE1.Text = "Ｅ"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(27, 146)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine2.TabIndex = 930
        Me.JalnorexLine2.TabStop = false
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(27, 187)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine3.TabIndex = 931
        Me.JalnorexLine3.TabStop = false
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(27, 228)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine4.TabIndex = 932
        Me.JalnorexLine4.TabStop = false
        '
        'lblFudosanKazei2x1
        '
        appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance9.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2x1.Appearance = appearance9
        Me.lblFudosanKazei2x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2x1.JustifyFull = true
        Me.lblFudosanKazei2x1.JustifyPaddingLeft = 2
        Me.lblFudosanKazei2x1.JustifyPaddingRight = 2
        Me.lblFudosanKazei2x1.Location = New System.Drawing.Point(28, 108)
        Me.lblFudosanKazei2x1.Name = "lblFudosanKazei2x1"
        Me.lblFudosanKazei2x1.Size = New System.Drawing.Size(123, 18)
        Me.lblFudosanKazei2x1.TabIndex = 900
        Me.lblFudosanKazei2x1.Text = "礼金・権利金"
        '
        'lblFudosanKazei2x2
        '
        appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance10.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2x2.Appearance = appearance10
        Me.lblFudosanKazei2x2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2x2.JustifyFull = true
        Me.lblFudosanKazei2x2.JustifyPaddingLeft = 2
        Me.lblFudosanKazei2x2.JustifyPaddingRight = 2
        Me.lblFudosanKazei2x2.Location = New System.Drawing.Point(28, 126)
        Me.lblFudosanKazei2x2.Name = "lblFudosanKazei2x2"
        Me.lblFudosanKazei2x2.Size = New System.Drawing.Size(123, 18)
        Me.lblFudosanKazei2x2.TabIndex = 900
        Me.lblFudosanKazei2x2.Text = "更新料"
        '
        'lblFudosanKazei1
        '
        appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance11.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei1.Appearance = appearance11
        Me.lblFudosanKazei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei1.JustifyFull = true
        Me.lblFudosanKazei1.JustifyPaddingLeft = 2
        Me.lblFudosanKazei1.JustifyPaddingRight = 2
        Me.lblFudosanKazei1.Location = New System.Drawing.Point(28, 66)
        Me.lblFudosanKazei1.Name = "lblFudosanKazei1"
        Me.lblFudosanKazei1.Size = New System.Drawing.Size(123, 38)
        Me.lblFudosanKazei1.TabIndex = 900
        Me.lblFudosanKazei1.Text = "賃借料"
        '
        'lblFudosanKazei4
        '
        appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance12.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei4.Appearance = appearance12
        Me.lblFudosanKazei4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei4.JustifyFull = true
        Me.lblFudosanKazei4.Location = New System.Drawing.Point(28, 188)
        Me.lblFudosanKazei4.Name = "lblFudosanKazei4"
        Me.lblFudosanKazei4.Size = New System.Drawing.Size(123, 40)
        Me.lblFudosanKazei4.TabIndex = 936
        Me.lblFudosanKazei4.Text = "　計　"
        '
        'lblFudosanKazei2No
        '
        appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2No.Appearance = appearance13
        Me.lblFudosanKazei2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei2No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2No.Location = New System.Drawing.Point(153, 109)
        Me.lblFudosanKazei2No.Name = "lblFudosanKazei2No"
        Me.lblFudosanKazei2No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei2No.TabIndex = 939
        Me.lblFudosanKazei2No.Text = "②"
        '
        'lblFudosanKazei3No
        '
        appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei3No.Appearance = appearance6
        Me.lblFudosanKazei3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei3No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei3No.Location = New System.Drawing.Point(153, 148)
        Me.lblFudosanKazei3No.Name = "lblFudosanKazei3No"
        Me.lblFudosanKazei3No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei3No.TabIndex = 940
        Me.lblFudosanKazei3No.Text = "③"
        '
        'lblFudosanKazei4No
        '
        appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei4No.Appearance = appearance7
        Me.lblFudosanKazei4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei4No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei4No.Location = New System.Drawing.Point(153, 190)
        Me.lblFudosanKazei4No.Name = "lblFudosanKazei4No"
        Me.lblFudosanKazei4No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei4No.TabIndex = 941
        Me.lblFudosanKazei4No.Text = "④"
        '
        'lblFudosanKazei5No
        '
        appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei5No.Appearance = appearance8
        Me.lblFudosanKazei5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei5No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei5No.Location = New System.Drawing.Point(153, 233)
        Me.lblFudosanKazei5No.Name = "lblFudosanKazei5No"
        Me.lblFudosanKazei5No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei5No.TabIndex = 942
        Me.lblFudosanKazei5No.Text = "⑤"
        '
        'txtFudosanKazei2A
        '
        Me.txtFudosanKazei2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei2A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei2A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei2A.Location = New System.Drawing.Point(176, 114)
        Me.txtFudosanKazei2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei2A.Name = "txtFudosanKazei2A"
        Me.txtFudosanKazei2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei2A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei2A.TabIndex = 22
        Me.txtFudosanKazei2A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei2A.Value = Nothing
        '
        'txtFudosanKazei1A
        '
        Me.txtFudosanKazei1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei1A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei1A.Location = New System.Drawing.Point(176, 80)
        Me.txtFudosanKazei1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei1A.Name = "txtFudosanKazei1A"
        Me.txtFudosanKazei1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei1A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1A.TabIndex = 17
        Me.txtFudosanKazei1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei1A.Value = Nothing
        '
        'txtFudosanKazei1B
        '
        Me.txtFudosanKazei1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei1B.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei1B.Location = New System.Drawing.Point(319, 80)
        Me.txtFudosanKazei1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei1B.Name = "txtFudosanKazei1B"
        Me.txtFudosanKazei1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei1B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1B.TabIndex = 18
        Me.txtFudosanKazei1B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei1B.Value = Nothing
        '
        'txtFudosanKazei1C
        '
        Me.txtFudosanKazei1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei1C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei1C.Location = New System.Drawing.Point(462, 80)
        Me.txtFudosanKazei1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei1C.Name = "txtFudosanKazei1C"
        Me.txtFudosanKazei1C.ReadOnly = true
        Me.txtFudosanKazei1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei1C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1C.TabIndex = 19
        Me.txtFudosanKazei1C.TabStop = false
        Me.txtFudosanKazei1C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei1C.Value = Nothing
        '
        'txtFudosanKazei1D
        '
        Me.txtFudosanKazei1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei1D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei1D.Location = New System.Drawing.Point(605, 80)
        Me.txtFudosanKazei1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei1D.Name = "txtFudosanKazei1D"
        Me.txtFudosanKazei1D.ReadOnly = true
        Me.txtFudosanKazei1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei1D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1D.TabIndex = 20
        Me.txtFudosanKazei1D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei1D.Value = Nothing
        '
        'txtFudosanKazei1E
        '
        Me.txtFudosanKazei1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei1E.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei1E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei1E.Location = New System.Drawing.Point(748, 80)
        Me.txtFudosanKazei1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei1E.Name = "txtFudosanKazei1E"
        Me.txtFudosanKazei1E.ReadOnly = true
        Me.txtFudosanKazei1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei1E.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei1E.TabIndex = 21
        Me.txtFudosanKazei1E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei1E.Value = Nothing
        '
        'txtFudosanKazei3A
        '
        Me.txtFudosanKazei3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei3A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei3A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei3A.Location = New System.Drawing.Point(176, 155)
        Me.txtFudosanKazei3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei3A.Name = "txtFudosanKazei3A"
        Me.txtFudosanKazei3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei3A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3A.TabIndex = 28
        Me.txtFudosanKazei3A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei3A.Value = Nothing
        '
        'txtFudosanKazei3B
        '
        Me.txtFudosanKazei3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei3B.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei3B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei3B.Location = New System.Drawing.Point(319, 155)
        Me.txtFudosanKazei3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei3B.Name = "txtFudosanKazei3B"
        Me.txtFudosanKazei3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei3B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3B.TabIndex = 29
        Me.txtFudosanKazei3B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei3B.Value = Nothing
        '
        'txtFudosanKazei3C
        '
        Me.txtFudosanKazei3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei3C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei3C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei3C.Location = New System.Drawing.Point(462, 155)
        Me.txtFudosanKazei3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei3C.Name = "txtFudosanKazei3C"
        Me.txtFudosanKazei3C.ReadOnly = true
        Me.txtFudosanKazei3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei3C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3C.TabIndex = 30
        Me.txtFudosanKazei3C.TabStop = false
        Me.txtFudosanKazei3C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei3C.Value = Nothing
        '
        'txtFudosanKazei3D
        '
        Me.txtFudosanKazei3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei3D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei3D.Location = New System.Drawing.Point(605, 155)
        Me.txtFudosanKazei3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei3D.Name = "txtFudosanKazei3D"
        Me.txtFudosanKazei3D.ReadOnly = true
        Me.txtFudosanKazei3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei3D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3D.TabIndex = 31
        Me.txtFudosanKazei3D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei3D.Value = Nothing
        '
        'txtFudosanKazei3E
        '
        Me.txtFudosanKazei3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei3E.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei3E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei3E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei3E.Location = New System.Drawing.Point(748, 155)
        Me.txtFudosanKazei3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei3E.Name = "txtFudosanKazei3E"
        Me.txtFudosanKazei3E.ReadOnly = true
        Me.txtFudosanKazei3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei3E.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei3E.TabIndex = 32
        Me.txtFudosanKazei3E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei3E.Value = Nothing
        '
        'txtFudosanKazei5A
        '
        Me.txtFudosanKazei5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5A.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5A.Location = New System.Drawing.Point(176, 240)
        Me.txtFudosanKazei5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5A.Name = "txtFudosanKazei5A"
        Me.txtFudosanKazei5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei5A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5A.TabIndex = 43
        Me.txtFudosanKazei5A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei5A.Value = Nothing
        '
        'txtFudosanKazei5B
        '
        Me.txtFudosanKazei5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5B.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei5B.Location = New System.Drawing.Point(319, 240)
        Me.txtFudosanKazei5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5B.Name = "txtFudosanKazei5B"
        Me.txtFudosanKazei5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei5B.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5B.TabIndex = 44
        Me.txtFudosanKazei5B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei5B.Value = Nothing
        '
        'txtFudosanKazei5C
        '
        Me.txtFudosanKazei5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5C.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5C.Location = New System.Drawing.Point(462, 240)
        Me.txtFudosanKazei5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5C.Name = "txtFudosanKazei5C"
        Me.txtFudosanKazei5C.ReadOnly = true
        Me.txtFudosanKazei5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei5C.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5C.TabIndex = 45
        Me.txtFudosanKazei5C.TabStop = false
        Me.txtFudosanKazei5C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei5C.Value = Nothing
        '
        'txtFudosanKazei5D
        '
        Me.txtFudosanKazei5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei5D.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtFudosanKazei5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei5D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudosanKazei5D.Location = New System.Drawing.Point(605, 240)
        Me.txtFudosanKazei5D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei5D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei5D.Name = "txtFudosanKazei5D"
        Me.txtFudosanKazei5D.ReadOnly = true
        Me.txtFudosanKazei5D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei5D.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei5D.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.None, false, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei5D.TabIndex = 46
        Me.txtFudosanKazei5D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei5D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFudosanKazei5D.Value = Nothing
    End Sub


End Class
