Partial Class frmShz10PerFuhyo51
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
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
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_1Kingaku1F
        '
        Me.txtFhyo5_1Kingaku1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku1F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku1F.Location = New System.Drawing.Point(664, 196)
        Me.txtFhyo5_1Kingaku1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku1F.Name = "txtFhyo5_1Kingaku1F"
        Me.txtFhyo5_1Kingaku1F.ReadOnly = True
        Me.txtFhyo5_1Kingaku1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku1F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku1F.TabIndex = 11
        Me.txtFhyo5_1Kingaku1F.TabStop = False
        Me.txtFhyo5_1Kingaku1F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku1F.Value = Nothing
        '
        'lblFhyo5_1Kingaku4No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku4No.Appearance = Appearance2
        Me.lblFhyo5_1Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku4No.Location = New System.Drawing.Point(158, 311)
        Me.lblFhyo5_1Kingaku4No.Name = "lblFhyo5_1Kingaku4No"
        Me.lblFhyo5_1Kingaku4No.Size = New System.Drawing.Size(20, 58)
        Me.lblFhyo5_1Kingaku4No.TabIndex = 33
        Me.lblFhyo5_1Kingaku4No.Text = "④"
        '
        'lblFhyo5_1Kingaku3No
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku3No.Appearance = Appearance3
        Me.lblFhyo5_1Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku3No.Location = New System.Drawing.Point(158, 270)
        Me.lblFhyo5_1Kingaku3No.Name = "lblFhyo5_1Kingaku3No"
        Me.lblFhyo5_1Kingaku3No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_1Kingaku3No.TabIndex = 25
        Me.lblFhyo5_1Kingaku3No.Text = "③"
        '
        'lblFhyo5_1Kingaku3x2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblFhyo5_1Kingaku3x2.Appearance = Appearance4
        Me.lblFhyo5_1Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku3x2.JustifyFull = True
        Me.lblFhyo5_1Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku3x2.Location = New System.Drawing.Point(2, 290)
        Me.lblFhyo5_1Kingaku3x2.Name = "lblFhyo5_1Kingaku3x2"
        Me.lblFhyo5_1Kingaku3x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_1Kingaku3x2.TabIndex = 24
        Me.lblFhyo5_1Kingaku3x2.Text = "に係る消費税額"
        '
        'lblFhyo5_1Kingaku3x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblFhyo5_1Kingaku3x1.Appearance = Appearance5
        Me.lblFhyo5_1Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku3x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku3x1.Location = New System.Drawing.Point(2, 270)
        Me.lblFhyo5_1Kingaku3x1.Name = "lblFhyo5_1Kingaku3x1"
        Me.lblFhyo5_1Kingaku3x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_1Kingaku3x1.TabIndex = 23
        Me.lblFhyo5_1Kingaku3x1.Text = "売上対価の返還等"
        '
        'lblFhyo5_1Kingaku2No
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku2No.Appearance = Appearance6
        Me.lblFhyo5_1Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku2No.Location = New System.Drawing.Point(158, 229)
        Me.lblFhyo5_1Kingaku2No.Name = "lblFhyo5_1Kingaku2No"
        Me.lblFhyo5_1Kingaku2No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_1Kingaku2No.TabIndex = 18
        Me.lblFhyo5_1Kingaku2No.Text = "②"
        '
        'lblFhyo5_1Kingaku2x1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku2x1.Appearance = Appearance7
        Me.lblFhyo5_1Kingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku2x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku2x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku2x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku2x1.Location = New System.Drawing.Point(2, 230)
        Me.lblFhyo5_1Kingaku2x1.Name = "lblFhyo5_1Kingaku2x1"
        Me.lblFhyo5_1Kingaku2x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_1Kingaku2x1.TabIndex = 16
        Me.lblFhyo5_1Kingaku2x1.Text = "貸倒回収に"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size2
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 310)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine13.TabIndex = 68
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size2
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 269)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
        '
        'lblFhyo5_1Kingaku1x1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku1x1.Appearance = Appearance8
        Me.lblFhyo5_1Kingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku1x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku1x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku1x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku1x1.Location = New System.Drawing.Point(2, 189)
        Me.lblFhyo5_1Kingaku1x1.Name = "lblFhyo5_1Kingaku1x1"
        Me.lblFhyo5_1Kingaku1x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_1Kingaku1x1.TabIndex = 9
        Me.lblFhyo5_1Kingaku1x1.Text = "課税標準額に"
        '
        'lblFhyo5_1Kingaku1No
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku1No.Appearance = Appearance9
        Me.lblFhyo5_1Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku1No.Location = New System.Drawing.Point(158, 188)
        Me.lblFhyo5_1Kingaku1No.Name = "lblFhyo5_1Kingaku1No"
        Me.lblFhyo5_1Kingaku1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_1Kingaku1No.TabIndex = 11
        Me.lblFhyo5_1Kingaku1No.Text = "①"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size1
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 187)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 182)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size2
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 228)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'lblInput1KbnF2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblInput1KbnF2.Appearance = Appearance10
        Me.lblInput1KbnF2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnF2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnF2.Location = New System.Drawing.Point(662, 22)
        Me.lblInput1KbnF2.Name = "lblInput1KbnF2"
        Me.lblInput1KbnF2.Size = New System.Drawing.Size(159, 20)
        Me.lblInput1KbnF2.TabIndex = 8
        Me.lblInput1KbnF2.Text = "（Ｘ＋Ｄ＋Ｅ）"
        '
        'lblInput1KbnF1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnF1.Appearance = Appearance11
        Me.lblInput1KbnF1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnF1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnF1.Location = New System.Drawing.Point(662, 2)
        Me.lblInput1KbnF1.Name = "lblInput1KbnF1"
        Me.lblInput1KbnF1.Size = New System.Drawing.Size(159, 20)
        Me.lblInput1KbnF1.TabIndex = 7
        Me.lblInput1KbnF1.Text = "合計 Ｆ"
        '
        'lblInput1KbnE2
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblInput1KbnE2.Appearance = Appearance12
        Me.lblInput1KbnE2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnE2.Location = New System.Drawing.Point(501, 22)
        Me.lblInput1KbnE2.Name = "lblInput1KbnE2"
        Me.lblInput1KbnE2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnE2.TabIndex = 6
        Me.lblInput1KbnE2.Text = "Ｅ"
        '
        'lblInput1KbnE1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnE1.Appearance = Appearance13
        Me.lblInput1KbnE1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnE1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput1KbnE1.Name = "lblInput1KbnE1"
        Me.lblInput1KbnE1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnE1.TabIndex = 5
        Me.lblInput1KbnE1.Text = "税率7.8％適用分"
        '
        'lblInput1KbnD2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblInput1KbnD2.Appearance = Appearance14
        Me.lblInput1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnD2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput1KbnD2.Name = "lblInput1KbnD2"
        Me.lblInput1KbnD2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnD2.TabIndex = 4
        Me.lblInput1KbnD2.Text = "Ｄ"
        '
        'lblInput1KbnD1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnD1.Appearance = Appearance15
        Me.lblInput1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnD1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput1KbnD1.Name = "lblInput1KbnD1"
        Me.lblInput1KbnD1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnD1.TabIndex = 3
        Me.lblInput1KbnD1.Text = "税率6.24％適用分"
        '
        'lblInput1KbnX2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblInput1KbnX2.Appearance = Appearance16
        Me.lblInput1KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnX2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput1KbnX2.Name = "lblInput1KbnX2"
        Me.lblInput1KbnX2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnX2.TabIndex = 2
        Me.lblInput1KbnX2.Text = "Ｘ"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size1
        Me.JalnorexLine9.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine9.TabIndex = 55
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size1
        Me.JalnorexLine8.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'lblInput1KbnX1
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnX1.Appearance = Appearance17
        Me.lblInput1KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnX1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput1KbnX1.Name = "lblInput1KbnX1"
        Me.lblInput1KbnX1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnX1.TabIndex = 1
        Me.lblInput1KbnX1.Text = "旧税率分小計"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size1
        Me.JalnorexLine7.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'lblInput1Komoku
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblInput1Komoku.Appearance = Appearance18
        Me.lblInput1Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Komoku.JustifyFull = True
        Me.lblInput1Komoku.JustifyPaddingLeft = 20
        Me.lblInput1Komoku.JustifyPaddingRight = 20
        Me.lblInput1Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput1Komoku.Name = "lblInput1Komoku"
        Me.lblInput1Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput1Komoku.TabIndex = 2
        Me.lblInput1Komoku.Text = "項目"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size1
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size2
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size1
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 367)
        Me.JalnorexLine4.TabIndex = 11
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size2
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 369)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine3.TabIndex = 38
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size2
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Size1
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 371)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo5_1Kingaku2x2
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku2x2.Appearance = Appearance19
        Me.lblFhyo5_1Kingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku2x2.JustifyFull = True
        Me.lblFhyo5_1Kingaku2x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku2x2.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku2x2.Location = New System.Drawing.Point(0, 249)
        Me.lblFhyo5_1Kingaku2x2.Name = "lblFhyo5_1Kingaku2x2"
        Me.lblFhyo5_1Kingaku2x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_1Kingaku2x2.TabIndex = 17
        Me.lblFhyo5_1Kingaku2x2.Text = "係る消費税額"
        '
        'lblFhyo5_1Kingaku4x3
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku4x3.Appearance = Appearance20
        Me.lblFhyo5_1Kingaku4x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku4x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku4x3.JustifyFull = True
        Me.lblFhyo5_1Kingaku4x3.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku4x3.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku4x3.Location = New System.Drawing.Point(2, 349)
        Me.lblFhyo5_1Kingaku4x3.Name = "lblFhyo5_1Kingaku4x3"
        Me.lblFhyo5_1Kingaku4x3.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_1Kingaku4x3.TabIndex = 32
        Me.lblFhyo5_1Kingaku4x3.Text = "（①＋②－③）"
        '
        'lblInput1Title
        '
        Me.lblInput1Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput1Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Title.Location = New System.Drawing.Point(2, 2)
        Me.lblInput1Title.Name = "lblInput1Title"
        Me.lblInput1Title.Size = New System.Drawing.Size(696, 16)
        Me.lblInput1Title.TabIndex = 0
        Me.lblInput1Title.Text = "Ⅰ 控除対象仕入税額の計算の基礎となる消費税額"
        '
        'lblTitle2
        '
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(4, 28)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(300, 16)
        Me.lblTitle2.TabIndex = 61
        Me.lblTitle2.Text = "付表５－１　控除対象仕入税額等の計算表"
        '
        'frmShz10PerFuhyo51
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz10PerFuhyo51"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.pnlBase.ResumeLayout(False)
        Me.pnlInput3Sub3x2x3.ResumeLayout(False)
        CType(Me.txtFhyo5_1Kingaku37X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Keisanshiki37F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku37E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku37D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku37F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub3x2x2.ResumeLayout(False)
        CType(Me.txtFhyo5_1Kingaku36X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku35X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku34X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku33X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku32X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku31X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku30X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku29X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku28X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_1Kingaku27X, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
