Partial Public Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtFhyo5_3Kingaku2C
        '
        Me.txtFhyo5_3Kingaku2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, FlatStyle.System)
        Me.txtFhyo5_3Kingaku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku2C.Location = New System.Drawing.Point(637, 237)
        Me.txtFhyo5_3Kingaku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku2C.Name = "txtFhyo5_3Kingaku2C"
        Me.txtFhyo5_3Kingaku2C.ReadOnly = True
        Me.txtFhyo5_3Kingaku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, FlatStyle.System)
        Me.txtFhyo5_3Kingaku2C.TabIndex = 15
        Me.txtFhyo5_3Kingaku2C.TabStop = False
        Me.txtFhyo5_3Kingaku2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku2C.Value = Nothing
        '
        'txtFhyo5_3Kingaku1C
        '
        Me.txtFhyo5_3Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.UseNullValue
        Me.txtFhyo5_3Kingaku1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, FlatStyle.System)
        Me.txtFhyo5_3Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku1C.Location = New System.Drawing.Point(637, 196)
        Me.txtFhyo5_3Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku1C.Name = "txtFhyo5_3Kingaku1C"
        Me.txtFhyo5_3Kingaku1C.ReadOnly = True
        Me.txtFhyo5_3Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, FlatStyle.System)
        Me.txtFhyo5_3Kingaku1C.TabIndex = 11
        Me.txtFhyo5_3Kingaku1C.TabStop = False
        Me.txtFhyo5_3Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku1C.Value = Nothing
        '
        'lblFhyo5_3Kingaku4No
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku4No.Appearance = appearance1
        Me.lblFhyo5_3Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku4No.Location = New System.Drawing.Point(158, 311)
        Me.lblFhyo5_3Kingaku4No.Name = "lblFhyo5_3Kingaku4No"
        Me.lblFhyo5_3Kingaku4No.Size = New System.Drawing.Size(20, 58)
        Me.lblFhyo5_3Kingaku4No.TabIndex = 33
        Me.lblFhyo5_3Kingaku4No.Text = "④"
        '
        'lblFhyo5_3Kingaku3No
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku3No.Appearance = appearance2
        Me.lblFhyo5_3Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku3No.Location = New System.Drawing.Point(158, 270)
        Me.lblFhyo5_3Kingaku3No.Name = "lblFhyo5_3Kingaku3No"
        Me.lblFhyo5_3Kingaku3No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku3No.TabIndex = 25
        Me.lblFhyo5_3Kingaku3No.Text = "③"
        '
        'lblFhyo5_3Kingaku3x2
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Top"
        Me.lblFhyo5_3Kingaku3x2.Appearance = appearance4
        Me.lblFhyo5_3Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku3x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku3x2.Location = New System.Drawing.Point(2, 290)
        Me.lblFhyo5_3Kingaku3x2.Name = "lblFhyo5_3Kingaku3x2"
        Me.lblFhyo5_3Kingaku3x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_3Kingaku3x2.TabIndex = 24
        Me.lblFhyo5_3Kingaku3x2.Text = "に係る消費税額"
        '
        'lblFhyo5_3Kingaku3x1
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblFhyo5_3Kingaku3x1.Appearance = appearance5
        Me.lblFhyo5_3Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku3x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku3x1.Location = New System.Drawing.Point(2, 270)
        Me.lblFhyo5_3Kingaku3x1.Name = "lblFhyo5_3Kingaku3x1"
        Me.lblFhyo5_3Kingaku3x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_3Kingaku3x1.TabIndex = 23
        Me.lblFhyo5_3Kingaku3x1.Text = "売上対価の返還等"
        '
        'lblFhyo5_3Kingaku2No
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku2No.Appearance = appearance6
        Me.lblFhyo5_3Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku2No.Location = New System.Drawing.Point(158, 229)
        Me.lblFhyo5_3Kingaku2No.Name = "lblFhyo5_3Kingaku2No"
        Me.lblFhyo5_3Kingaku2No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku2No.TabIndex = 18
        Me.lblFhyo5_3Kingaku2No.Text = "②"
        '
        'lblFhyo5_3Kingaku2x1
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku2x1.Appearance = appearance7
        Me.lblFhyo5_3Kingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku2x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku2x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku2x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku2x1.Location = New System.Drawing.Point(2, 230)
        Me.lblFhyo5_3Kingaku2x1.Name = "lblFhyo5_3Kingaku2x1"
        Me.lblFhyo5_3Kingaku2x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_3Kingaku2x1.TabIndex = 16
        Me.lblFhyo5_3Kingaku2x1.Text = "貸倒回収に"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 310)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine13.TabIndex = 68
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 269)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
        '
        'lblFhyo5_3Kingaku1x1
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku1x1.Appearance = appearance8
        Me.lblFhyo5_3Kingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku1x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku1x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku1x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku1x1.Location = New System.Drawing.Point(2, 189)
        Me.lblFhyo5_3Kingaku1x1.Name = "lblFhyo5_3Kingaku1x1"
        Me.lblFhyo5_3Kingaku1x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_3Kingaku1x1.TabIndex = 9
        Me.lblFhyo5_3Kingaku1x1.Text = "課税標準額に"
        '
        'lblFhyo5_3Kingaku1No
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku1No.Appearance = appearance9
        Me.lblFhyo5_3Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku1No.Location = New System.Drawing.Point(158, 188)
        Me.lblFhyo5_3Kingaku1No.Name = "lblFhyo5_3Kingaku1No"
        Me.lblFhyo5_3Kingaku1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku1No.TabIndex = 11
        Me.lblFhyo5_3Kingaku1No.Text = "①"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.E
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 187)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 182)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 228)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'lblSub1ZeiritsuC2
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblSub1ZeiritsuC2.Appearance = appearance10
        Me.lblSub1ZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1ZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1ZeiritsuC2.Location = New System.Drawing.Point(607, 22)
        Me.lblSub1ZeiritsuC2.Name = "lblSub1ZeiritsuC2"
        Me.lblSub1ZeiritsuC2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub1ZeiritsuC2.TabIndex = 8
        Me.lblSub1ZeiritsuC2.Text = "（Ａ＋Ｂ）"
        '
        'lblSub1ZeiritsuC1
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Bottom"
        Me.lblSub1ZeiritsuC1.Appearance = appearance11
        Me.lblSub1ZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1ZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1ZeiritsuC1.Location = New System.Drawing.Point(607, 2)
        Me.lblSub1ZeiritsuC1.Name = "lblSub1ZeiritsuC1"
        Me.lblSub1ZeiritsuC1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub1ZeiritsuC1.TabIndex = 7
        Me.lblSub1ZeiritsuC1.Text = "合計 Ｃ"
        '
        'lblSub1ZeiritsuB2
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblSub1ZeiritsuB2.Appearance = appearance12
        Me.lblSub1ZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1ZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1ZeiritsuB2.Location = New System.Drawing.Point(394, 22)
        Me.lblSub1ZeiritsuB2.Name = "lblSub1ZeiritsuB2"
        Me.lblSub1ZeiritsuB2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub1ZeiritsuB2.TabIndex = 6
        Me.lblSub1ZeiritsuB2.Text = "Ｂ"
        '
        'lblSub1ZeiritsuB1
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Bottom"
        Me.lblSub1ZeiritsuB1.Appearance = appearance13
        Me.lblSub1ZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1ZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1ZeiritsuB1.Location = New System.Drawing.Point(394, 2)
        Me.lblSub1ZeiritsuB1.Name = "lblSub1ZeiritsuB1"
        Me.lblSub1ZeiritsuB1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub1ZeiritsuB1.TabIndex = 5
        Me.lblSub1ZeiritsuB1.Text = "税率7.8％適用分"
        '
        'lblSub1ZeiritsuA2
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblSub1ZeiritsuA2.Appearance = appearance14
        Me.lblSub1ZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1ZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1ZeiritsuA2.Location = New System.Drawing.Point(179, 22)
        Me.lblSub1ZeiritsuA2.Name = "lblSub1ZeiritsuA2"
        Me.lblSub1ZeiritsuA2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub1ZeiritsuA2.TabIndex = 4
        Me.lblSub1ZeiritsuA2.Text = "Ａ"
        '
        'lblSub1ZeiritsuA1
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Bottom"
        Me.lblSub1ZeiritsuA1.Appearance = appearance15
        Me.lblSub1ZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1ZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1ZeiritsuA1.Location = New System.Drawing.Point(179, 2)
        Me.lblSub1ZeiritsuA1.Name = "lblSub1ZeiritsuA1"
        Me.lblSub1ZeiritsuA1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub1ZeiritsuA1.TabIndex = 3
        Me.lblSub1ZeiritsuA1.Text = "税率6.24％適用分"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.E
        Me.JalnorexLine8.Location = New System.Drawing.Point(606, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.E
        Me.JalnorexLine7.Location = New System.Drawing.Point(392, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'lblSub1Komoku
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblSub1Komoku.Appearance = appearance16
        Me.lblSub1Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1Komoku.JustifyFull = True
        Me.lblSub1Komoku.JustifyPaddingLeft = 20
        Me.lblSub1Komoku.JustifyPaddingRight = 20
        Me.lblSub1Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblSub1Komoku.Name = "lblSub1Komoku"
        Me.lblSub1Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblSub1Komoku.TabIndex = 2
        Me.lblSub1Komoku.Text = "項目"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.E
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.E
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
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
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
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.D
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
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.E
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 371)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo5_3Kingaku2x2
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku2x2.Appearance = appearance17
        Me.lblFhyo5_3Kingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku2x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku2x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku2x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku2x2.Location = New System.Drawing.Point(0, 249)
        Me.lblFhyo5_3Kingaku2x2.Name = "lblFhyo5_3Kingaku2x2"
        Me.lblFhyo5_3Kingaku2x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_3Kingaku2x2.TabIndex = 17
        Me.lblFhyo5_3Kingaku2x2.Text = "係る消費税額"
        '
        'lblFhyo5_3Kingaku4x3
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku4x3.Appearance = appearance18
        Me.lblFhyo5_3Kingaku4x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku4x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku4x3.JustifyFull = True
        Me.lblFhyo5_3Kingaku4x3.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku4x3.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku4x3.Location = New System.Drawing.Point(2, 349)
        Me.lblFhyo5_3Kingaku4x3.Name = "lblFhyo5_3Kingaku4x3"
        Me.lblFhyo5_3Kingaku4x3.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_3Kingaku4x3.TabIndex = 32
        Me.lblFhyo5_3Kingaku4x3.Text = "（①＋②－③）"
        '
        'lblSub1Title
        '
        Me.lblSub1Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub1Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1Title.Location = New System.Drawing.Point(2, 2)
        Me.lblSub1Title.Name = "lblSub1Title"
        Me.lblSub1Title.Size = New System.Drawing.Size(696, 16)
        Me.lblSub1Title.TabIndex = 0
        Me.lblSub1Title.Text = "Ⅰ 控除対象仕入税額の計算の基礎となる消費税額"

    End Sub

End Class
