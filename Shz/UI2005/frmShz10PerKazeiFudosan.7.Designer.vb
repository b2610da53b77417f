Partial Class frmShz10PerKazeiFudosan
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtFudosanKazei2A
        '
        Me.txtFudosanKazei2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei2A.Name = "txtFudosanKazei2A"
        Me.txtFudosanKazei2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFudosanKazei2A.Size = New System.Drawing.Size(138, 24)
        Me.txtFudosanKazei2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei2A.TabIndex = 6
        Me.txtFudosanKazei2A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtFudosanKazei2A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFudosanKazei2A.Value = Nothing
        '
        'lblFudosanKazei5No
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei5No.Appearance = Appearance28
        Me.lblFudosanKazei5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei5No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei5No.Location = New System.Drawing.Point(153, 261)
        Me.lblFudosanKazei5No.Name = "lblFudosanKazei5No"
        Me.lblFudosanKazei5No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei5No.TabIndex = 942
        Me.lblFudosanKazei5No.Text = "⑤"
        '
        'lblFudosanKazei4No
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei4No.Appearance = Appearance20
        Me.lblFudosanKazei4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei4No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei4No.Location = New System.Drawing.Point(153, 218)
        Me.lblFudosanKazei4No.Name = "lblFudosanKazei4No"
        Me.lblFudosanKazei4No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei4No.TabIndex = 941
        Me.lblFudosanKazei4No.Text = "④"
        '
        'lblFudosanKazei3No
        '
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei3No.Appearance = Appearance29
        Me.lblFudosanKazei3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei3No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei3No.Location = New System.Drawing.Point(153, 176)
        Me.lblFudosanKazei3No.Name = "lblFudosanKazei3No"
        Me.lblFudosanKazei3No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei3No.TabIndex = 940
        Me.lblFudosanKazei3No.Text = "③"
        '
        'lblFudosanKazei2No
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2No.Appearance = Appearance30
        Me.lblFudosanKazei2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei2No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2No.Location = New System.Drawing.Point(153, 136)
        Me.lblFudosanKazei2No.Name = "lblFudosanKazei2No"
        Me.lblFudosanKazei2No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei2No.TabIndex = 939
        Me.lblFudosanKazei2No.Text = "②"
        '
        'lblFudosanKazei4
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei4.Appearance = Appearance31
        Me.lblFudosanKazei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei4.JustifyFull = True
        Me.lblFudosanKazei4.Location = New System.Drawing.Point(28, 216)
        Me.lblFudosanKazei4.Name = "lblFudosanKazei4"
        Me.lblFudosanKazei4.Size = New System.Drawing.Size(123, 40)
        Me.lblFudosanKazei4.TabIndex = 936
        Me.lblFudosanKazei4.Text = "　計　"
        '
        'lblFudosanKazei14
        '
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei14.Appearance = Appearance32
        Me.lblFudosanKazei14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei14.JustifyFull = True
        Me.lblFudosanKazei14.JustifyPaddingLeft = 2
        Me.lblFudosanKazei14.JustifyPaddingRight = 2
        Me.lblFudosanKazei14.Location = New System.Drawing.Point(30, 635)
        Me.lblFudosanKazei14.Name = "lblFudosanKazei14"
        Me.lblFudosanKazei14.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei14.TabIndex = 900
        Me.lblFudosanKazei14.Text = "　計　"
        '
        'lblFudosanKazei13
        '
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei13.Appearance = Appearance33
        Me.lblFudosanKazei13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei13.JustifyFull = True
        Me.lblFudosanKazei13.JustifyPaddingLeft = 2
        Me.lblFudosanKazei13.JustifyPaddingRight = 2
        Me.lblFudosanKazei13.Location = New System.Drawing.Point(29, 594)
        Me.lblFudosanKazei13.Name = "lblFudosanKazei13"
        Me.lblFudosanKazei13.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei13.TabIndex = 900
        Me.lblFudosanKazei13.Text = "その他の経費"
        '
        'lblFudosanKazei11
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei11.Appearance = Appearance34
        Me.lblFudosanKazei11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei11.JustifyFull = True
        Me.lblFudosanKazei11.JustifyPaddingLeft = 2
        Me.lblFudosanKazei11.JustifyPaddingRight = 2
        Me.lblFudosanKazei11.Location = New System.Drawing.Point(29, 512)
        Me.lblFudosanKazei11.Name = "lblFudosanKazei11"
        Me.lblFudosanKazei11.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei11.TabIndex = 900
        Me.lblFudosanKazei11.Text = "給料賃金"
        '
        'lblFudosanKazei10
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei10.Appearance = Appearance35
        Me.lblFudosanKazei10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei10.JustifyFull = True
        Me.lblFudosanKazei10.JustifyPaddingLeft = 2
        Me.lblFudosanKazei10.JustifyPaddingRight = 2
        Me.lblFudosanKazei10.Location = New System.Drawing.Point(30, 472)
        Me.lblFudosanKazei10.Name = "lblFudosanKazei10"
        Me.lblFudosanKazei10.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei10.TabIndex = 900
        Me.lblFudosanKazei10.Text = "地代家賃"
        '
        'lblFudosanKazei9
        '
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei9.Appearance = Appearance36
        Me.lblFudosanKazei9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei9.JustifyFull = True
        Me.lblFudosanKazei9.JustifyPaddingLeft = 2
        Me.lblFudosanKazei9.JustifyPaddingRight = 2
        Me.lblFudosanKazei9.Location = New System.Drawing.Point(29, 430)
        Me.lblFudosanKazei9.Name = "lblFudosanKazei9"
        Me.lblFudosanKazei9.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei9.TabIndex = 900
        Me.lblFudosanKazei9.Text = "借入金利子"
        '
        'lblFudosanKazei8
        '
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei8.Appearance = Appearance37
        Me.lblFudosanKazei8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei8.JustifyFull = True
        Me.lblFudosanKazei8.JustifyPaddingLeft = 2
        Me.lblFudosanKazei8.JustifyPaddingRight = 2
        Me.lblFudosanKazei8.Location = New System.Drawing.Point(29, 389)
        Me.lblFudosanKazei8.Name = "lblFudosanKazei8"
        Me.lblFudosanKazei8.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei8.TabIndex = 900
        Me.lblFudosanKazei8.Text = "減価償却費"
        '
        'lblFudosanKazei7
        '
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei7.Appearance = Appearance38
        Me.lblFudosanKazei7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei7.JustifyFull = True
        Me.lblFudosanKazei7.JustifyPaddingLeft = 2
        Me.lblFudosanKazei7.JustifyPaddingRight = 2
        Me.lblFudosanKazei7.Location = New System.Drawing.Point(30, 349)
        Me.lblFudosanKazei7.Name = "lblFudosanKazei7"
        Me.lblFudosanKazei7.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei7.TabIndex = 900
        Me.lblFudosanKazei7.Text = "修繕費"
        '
        'lblFudosanKazei6
        '
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei6.Appearance = Appearance39
        Me.lblFudosanKazei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei6.JustifyFull = True
        Me.lblFudosanKazei6.JustifyPaddingLeft = 2
        Me.lblFudosanKazei6.JustifyPaddingRight = 2
        Me.lblFudosanKazei6.Location = New System.Drawing.Point(29, 307)
        Me.lblFudosanKazei6.Name = "lblFudosanKazei6"
        Me.lblFudosanKazei6.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei6.TabIndex = 900
        Me.lblFudosanKazei6.Text = "損害保険料"
        '
        'lblFudosanKazei5
        '
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei5.Appearance = Appearance40
        Me.lblFudosanKazei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei5.JustifyFull = True
        Me.lblFudosanKazei5.JustifyPaddingLeft = 2
        Me.lblFudosanKazei5.JustifyPaddingRight = 2
        Me.lblFudosanKazei5.Location = New System.Drawing.Point(29, 266)
        Me.lblFudosanKazei5.Name = "lblFudosanKazei5"
        Me.lblFudosanKazei5.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanKazei5.TabIndex = 900
        Me.lblFudosanKazei5.Text = "租税公課"
        '
        'lblFudosanKazei1
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei1.Appearance = Appearance41
        Me.lblFudosanKazei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei1.JustifyFull = True
        Me.lblFudosanKazei1.JustifyPaddingLeft = 2
        Me.lblFudosanKazei1.JustifyPaddingRight = 2
        Me.lblFudosanKazei1.Location = New System.Drawing.Point(28, 94)
        Me.lblFudosanKazei1.Name = "lblFudosanKazei1"
        Me.lblFudosanKazei1.Size = New System.Drawing.Size(123, 38)
        Me.lblFudosanKazei1.TabIndex = 900
        Me.lblFudosanKazei1.Text = "賃貸料"
        '
        'lblFudosanKazei2x2
        '
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2x2.Appearance = Appearance42
        Me.lblFudosanKazei2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2x2.JustifyFull = True
        Me.lblFudosanKazei2x2.JustifyPaddingLeft = 2
        Me.lblFudosanKazei2x2.JustifyPaddingRight = 2
        Me.lblFudosanKazei2x2.Location = New System.Drawing.Point(28, 155)
        Me.lblFudosanKazei2x2.Name = "lblFudosanKazei2x2"
        Me.lblFudosanKazei2x2.Size = New System.Drawing.Size(123, 18)
        Me.lblFudosanKazei2x2.TabIndex = 900
        Me.lblFudosanKazei2x2.Text = "更新料"
        '
        'lblFudosanKazei2x1
        '
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2x1.Appearance = Appearance43
        Me.lblFudosanKazei2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2x1.JustifyFull = True
        Me.lblFudosanKazei2x1.JustifyPaddingLeft = 2
        Me.lblFudosanKazei2x1.JustifyPaddingRight = 2
        Me.lblFudosanKazei2x1.Location = New System.Drawing.Point(28, 137)
        Me.lblFudosanKazei2x1.Name = "lblFudosanKazei2x1"
        Me.lblFudosanKazei2x1.Size = New System.Drawing.Size(123, 18)
        Me.lblFudosanKazei2x1.TabIndex = 900
        Me.lblFudosanKazei2x1.Text = "礼金・権利金"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine4.Location = New System.Drawing.Point(27, 255)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine4.TabIndex = 932
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine3.Location = New System.Drawing.Point(27, 214)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine3.TabIndex = 931
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine2.Location = New System.Drawing.Point(27, 173)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine2.TabIndex = 930
        Me.JalnorexLine2.TabStop = False
        '
        'lblYen5
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = Appearance21
        Me.lblYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(871, 94)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(16, 15)
        Me.lblYen5.TabIndex = 915
        Me.lblYen5.Text = "円"
        '
        'lblYen4
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance22
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(728, 94)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 15)
        Me.lblYen4.TabIndex = 914
        Me.lblYen4.Text = "円"
        '
        'lblYen3
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance23
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(585, 94)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 913
        Me.lblYen3.Text = "円"
        '
        'lblYen2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance24
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(442, 94)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 912
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 91)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1033, 2)
        Me.JalnorexLine1.TabIndex = 16
        Me.JalnorexLine1.TabStop = False
        '
        'lblYen1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance25
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(298, 94)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
        Me.lblYen1.TabIndex = 911
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(27, 132)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine16.TabIndex = 910
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine12.Location = New System.Drawing.Point(27, 91)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine12.TabIndex = 899
        Me.JalnorexLine12.TabStop = False
        '
        'lblShunyuKingaku
        '
        Me.lblShunyuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShunyuKingaku.IsVertical = True
        Me.lblShunyuKingaku.Location = New System.Drawing.Point(5, 96)
        Me.lblShunyuKingaku.Name = "lblShunyuKingaku"
        Me.lblShunyuKingaku.Size = New System.Drawing.Size(17, 160)
        Me.lblShunyuKingaku.TabIndex = 898
        Me.lblShunyuKingaku.TabStop = False
        Me.lblShunyuKingaku.Text = "収　入　金　額"
        Me.lblShunyuKingaku.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFudosanKazei1No
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei1No.Appearance = Appearance26
        Me.lblFudosanKazei1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei1No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei1No.Location = New System.Drawing.Point(153, 96)
        Me.lblFudosanKazei1No.Name = "lblFudosanKazei1No"
        Me.lblFudosanKazei1No.Size = New System.Drawing.Size(20, 36)
        Me.lblFudosanKazei1No.TabIndex = 73
        Me.lblFudosanKazei1No.Text = "①"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 708)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1030, 2)
        Me.JalnorexLine8.TabIndex = 71
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(1032, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 709)
        Me.JalnorexLine7.TabIndex = 70
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 708)
        Me.JalnorexLine6.TabIndex = 69
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(3, -37)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1035, 2)
        Me.JalnorexLine5.TabIndex = 68
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine9.Location = New System.Drawing.Point(151, 91)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 617)
        Me.JalnorexLine9.TabIndex = 72
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine38.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1034, 710)
        Me.JalnorexLine38.TabIndex = 1264
        Me.JalnorexLine38.TabStop = False
        '
        'lblTitle2
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance44
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.JustifyFull = True
        Me.lblTitle2.Location = New System.Drawing.Point(22, 27)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(74, 21)
        Me.lblTitle2.TabIndex = 74
        Me.lblTitle2.Text = "表イ―3"
        '
        'lblFudosanShotoku
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblFudosanShotoku.Appearance = Appearance45
        Me.lblFudosanShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku.Location = New System.Drawing.Point(11, 47)
        Me.lblFudosanShotoku.Name = "lblFudosanShotoku"
        Me.lblFudosanShotoku.Size = New System.Drawing.Size(129, 19)
        Me.lblFudosanShotoku.TabIndex = 73
        Me.lblFudosanShotoku.Text = "（不動産所得用）"
        '
        'lblTitle1
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance27
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(352, 28)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(145, 17)
        Me.lblTitle1.TabIndex = 72
        Me.lblTitle1.Text = "課税取引金額計算表"
        '
        'frmShz10PerKazeiFudosan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblFudosanShotoku)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmShz10PerKazeiFudosan"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblFudosanShotoku, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtFudosanKazei14F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazeiName12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazeiName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
