Partial Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_3Kingaku5C
        '
        Me.txtFhyo5_3Kingaku5C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku5C.TabIndex = 28
        Me.txtFhyo5_3Kingaku5C.TabStop = False
        Me.txtFhyo5_3Kingaku5C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku5C.Value = Nothing
        '
        'lblFhyo5_3Kingaku5No
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku5No.Appearance = Appearance51
        Me.lblFhyo5_3Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku5No.Location = New System.Drawing.Point(158, 43)
        Me.lblFhyo5_3Kingaku5No.Name = "lblFhyo5_3Kingaku5No"
        Me.lblFhyo5_3Kingaku5No.Size = New System.Drawing.Size(20, 39)
        Me.lblFhyo5_3Kingaku5No.TabIndex = 12
        Me.lblFhyo5_3Kingaku5No.Text = "⑤"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine16.TabIndex = 65
        Me.JalnorexLine16.TabStop = False
        '
        'lblSub2ZeiritsuC2
        '
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblSub2ZeiritsuC2.Appearance = Appearance104
        Me.lblSub2ZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2ZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2ZeiritsuC2.Location = New System.Drawing.Point(607, 22)
        Me.lblSub2ZeiritsuC2.Name = "lblSub2ZeiritsuC2"
        Me.lblSub2ZeiritsuC2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub2ZeiritsuC2.TabIndex = 8
        Me.lblSub2ZeiritsuC2.Text = "（Ａ＋Ｂ）"
        '
        'lblSub2ZeiritsuC1
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Bottom"
        Me.lblSub2ZeiritsuC1.Appearance = Appearance52
        Me.lblSub2ZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2ZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2ZeiritsuC1.Location = New System.Drawing.Point(607, 2)
        Me.lblSub2ZeiritsuC1.Name = "lblSub2ZeiritsuC1"
        Me.lblSub2ZeiritsuC1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub2ZeiritsuC1.TabIndex = 7
        Me.lblSub2ZeiritsuC1.Text = "合計 Ｃ"
        '
        'lblSub2ZeiritsuB2
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblSub2ZeiritsuB2.Appearance = Appearance53
        Me.lblSub2ZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2ZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2ZeiritsuB2.Location = New System.Drawing.Point(393, 22)
        Me.lblSub2ZeiritsuB2.Name = "lblSub2ZeiritsuB2"
        Me.lblSub2ZeiritsuB2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub2ZeiritsuB2.TabIndex = 6
        Me.lblSub2ZeiritsuB2.Text = "Ｂ"
        '
        'lblSub2ZeiritsuB1
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Bottom"
        Me.lblSub2ZeiritsuB1.Appearance = Appearance55
        Me.lblSub2ZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2ZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2ZeiritsuB1.Location = New System.Drawing.Point(393, 2)
        Me.lblSub2ZeiritsuB1.Name = "lblSub2ZeiritsuB1"
        Me.lblSub2ZeiritsuB1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub2ZeiritsuB1.TabIndex = 5
        Me.lblSub2ZeiritsuB1.Text = "税率7.8％適用分"
        '
        'lblSub2ZeiritsuA2
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblSub2ZeiritsuA2.Appearance = Appearance56
        Me.lblSub2ZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2ZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2ZeiritsuA2.Location = New System.Drawing.Point(180, 22)
        Me.lblSub2ZeiritsuA2.Name = "lblSub2ZeiritsuA2"
        Me.lblSub2ZeiritsuA2.Size = New System.Drawing.Size(212, 20)
        Me.lblSub2ZeiritsuA2.TabIndex = 4
        Me.lblSub2ZeiritsuA2.Text = "Ａ"
        '
        'lblSub2ZeiritsuA1
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Bottom"
        Me.lblSub2ZeiritsuA1.Appearance = Appearance54
        Me.lblSub2ZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2ZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2ZeiritsuA1.Location = New System.Drawing.Point(180, 2)
        Me.lblSub2ZeiritsuA1.Name = "lblSub2ZeiritsuA1"
        Me.lblSub2ZeiritsuA1.Size = New System.Drawing.Size(212, 20)
        Me.lblSub2ZeiritsuA1.TabIndex = 3
        Me.lblSub2ZeiritsuA1.Text = "税率6.24％適用分"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(606, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine19.TabIndex = 54
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(392, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine20.TabIndex = 53
        Me.JalnorexLine20.TabStop = False
        '
        'lblSub2Komoku
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblSub2Komoku.Appearance = Appearance57
        Me.lblSub2Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub2Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2Komoku.JustifyFull = True
        Me.lblSub2Komoku.JustifyPaddingLeft = 20
        Me.lblSub2Komoku.JustifyPaddingRight = 20
        Me.lblSub2Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblSub2Komoku.Name = "lblSub2Komoku"
        Me.lblSub2Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblSub2Komoku.TabIndex = 0
        Me.lblSub2Komoku.Text = "項目"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine21.TabIndex = 51
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine22.TabIndex = 9
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(2, 80)
        Me.JalnorexLine23.TabIndex = 3
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 82)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine24.TabIndex = 17
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine25.TabIndex = 1
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(2, 84)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'lblSub2Title
        '
        Me.lblSub2Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub2Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub2Title.Location = New System.Drawing.Point(2, 417)
        Me.lblSub2Title.Name = "lblSub2Title"
        Me.lblSub2Title.Size = New System.Drawing.Size(696, 16)
        Me.lblSub2Title.TabIndex = 3
        Me.lblSub2Title.Text = "Ⅱ １種類の事業の専業者の場合の控除対象仕入税額"
        '
        'pnlSub1
        '
        Me.pnlSub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub1.Controls.Add(Me.txtFhyo4_3Kingaku1_1B)
        Me.pnlSub1.Controls.Add(Me.txtFhyo4_3Kingaku1_1A)
        Me.pnlSub1.Controls.Add(Me.lblFhyo4_3Kingaku1_1x2)
        Me.pnlSub1.Controls.Add(Me.lblFhyo4_3Kingaku1_1x3)
        Me.pnlSub1.Controls.Add(Me.lblFhyo4_3Kingaku1_1x1)
        Me.pnlSub1.Controls.Add(Me.txtFhyo4_3Kingaku1_1C)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine116)
        Me.pnlSub1.Controls.Add(Me.lblFhyo4_3Kingaku1x2)
        Me.pnlSub1.Controls.Add(Me.txtFhyo4_3Kingaku1B)
        Me.pnlSub1.Controls.Add(Me.txtFhyo4_3Kingaku1A)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku1B)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku1A)
        Me.pnlSub1.Controls.Add(Me.txtFhyo4_3Kingaku1C)
        Me.pnlSub1.Controls.Add(Me.lblSub1Description1x2)
        Me.pnlSub1.Controls.Add(Me.lblSub1Description1x1)
        Me.pnlSub1.Controls.Add(Me.lblFhyo4_3Kingaku1x1)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine108)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine107)
        Me.pnlSub1.Controls.Add(Me.lblSub1Yen3)
        Me.pnlSub1.Controls.Add(Me.lblSub1Yen2)
        Me.pnlSub1.Controls.Add(Me.lblSub1Yen1)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku4B)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku4A)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku3B)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku2A)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku2B)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku3A)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku4x1)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku4x2)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku1x2)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku4C)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku3C)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku2C)
        Me.pnlSub1.Controls.Add(Me.txtFhyo5_3Kingaku1C)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku4No)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku3No)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku3x2)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku3x1)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku2No)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku2x1)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine13)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine12)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku1x1)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku1No)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine11)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine10)
        Me.pnlSub1.Controls.Add(Me.lblSub1ZeiritsuC2)
        Me.pnlSub1.Controls.Add(Me.lblSub1ZeiritsuC1)
        Me.pnlSub1.Controls.Add(Me.lblSub1ZeiritsuB2)
        Me.pnlSub1.Controls.Add(Me.lblSub1ZeiritsuB1)
        Me.pnlSub1.Controls.Add(Me.lblSub1ZeiritsuA2)
        Me.pnlSub1.Controls.Add(Me.lblSub1ZeiritsuA1)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine8)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine7)
        Me.pnlSub1.Controls.Add(Me.lblSub1Komoku)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine5)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine6)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine4)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine3)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine2)
        Me.pnlSub1.Controls.Add(Me.JalnorexLine1)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku2x2)
        Me.pnlSub1.Controls.Add(Me.lblFhyo5_3Kingaku4x3)
        Me.pnlSub1.Location = New System.Drawing.Point(0, 24)
        Me.pnlSub1.Name = "pnlSub1"
        Me.pnlSub1.Size = New System.Drawing.Size(823, 371)
        Me.pnlSub1.TabIndex = 2
        '
        'txtFhyo4_3Kingaku1_1B
        '
        Me.txtFhyo4_3Kingaku1_1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1_1B.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyFormatText
        Me.txtFhyo4_3Kingaku1_1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1_1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_3Kingaku1_1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1_1B.Location = New System.Drawing.Point(421, 105)
        Me.txtFhyo4_3Kingaku1_1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1_1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1_1B.Name = "txtFhyo4_3Kingaku1_1B"
        Me.txtFhyo4_3Kingaku1_1B.ReadOnly = True
        Me.txtFhyo4_3Kingaku1_1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtFhyo4_3Kingaku1_1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku1_1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1B.TabIndex = 2
        Me.txtFhyo4_3Kingaku1_1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_3Kingaku1_1B.Value = Nothing
        '
        'txtFhyo4_3Kingaku1_1A
        '
        Me.txtFhyo4_3Kingaku1_1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1_1A.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyFormatText
        Me.txtFhyo4_3Kingaku1_1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1_1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_3Kingaku1_1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1_1A.Location = New System.Drawing.Point(209, 105)
        Me.txtFhyo4_3Kingaku1_1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1_1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1_1A.Name = "txtFhyo4_3Kingaku1_1A"
        Me.txtFhyo4_3Kingaku1_1A.ReadOnly = True
        Me.txtFhyo4_3Kingaku1_1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtFhyo4_3Kingaku1_1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku1_1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1A.TabIndex = 1
        Me.txtFhyo4_3Kingaku1_1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_3Kingaku1_1A.Value = Nothing
        '
        'lblFhyo4_3Kingaku1_1x2
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku1_1x2.Appearance = Appearance58
        Me.lblFhyo4_3Kingaku1_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1_1x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku1_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku1_1x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku1_1x2.Location = New System.Drawing.Point(2, 107)
        Me.lblFhyo4_3Kingaku1_1x2.Name = "lblFhyo4_3Kingaku1_1x2"
        Me.lblFhyo4_3Kingaku1_1x2.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_3Kingaku1_1x2.TabIndex = 1794
        Me.lblFhyo4_3Kingaku1_1x2.Text = "の対価の額"
        '
        'lblFhyo4_3Kingaku1_1x3
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku1_1x3.Appearance = Appearance63
        Me.lblFhyo4_3Kingaku1_1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1_1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1_1x3.JustifyFull = True
        Me.lblFhyo4_3Kingaku1_1x3.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku1_1x3.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku1_1x3.Location = New System.Drawing.Point(2, 125)
        Me.lblFhyo4_3Kingaku1_1x3.Name = "lblFhyo4_3Kingaku1_1x3"
        Me.lblFhyo4_3Kingaku1_1x3.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_3Kingaku1_1x3.TabIndex = 1793
        Me.lblFhyo4_3Kingaku1_1x3.Text = "（付表４－３ ①－１）"
        '
        'lblFhyo4_3Kingaku1_1x1
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku1_1x1.Appearance = Appearance64
        Me.lblFhyo4_3Kingaku1_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1_1x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku1_1x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku1_1x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku1_1x1.Location = New System.Drawing.Point(2, 89)
        Me.lblFhyo4_3Kingaku1_1x1.Name = "lblFhyo4_3Kingaku1_1x1"
        Me.lblFhyo4_3Kingaku1_1x1.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_3Kingaku1_1x1.TabIndex = 1792
        Me.lblFhyo4_3Kingaku1_1x1.Text = "課税資産の譲渡等"
        '
        'txtFhyo4_3Kingaku1_1C
        '
        Me.txtFhyo4_3Kingaku1_1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1_1C.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyFormatText
        Me.txtFhyo4_3Kingaku1_1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1_1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1_1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_3Kingaku1_1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1_1C.Location = New System.Drawing.Point(637, 105)
        Me.txtFhyo4_3Kingaku1_1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1_1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1_1C.Name = "txtFhyo4_3Kingaku1_1C"
        Me.txtFhyo4_3Kingaku1_1C.ReadOnly = True
        Me.txtFhyo4_3Kingaku1_1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtFhyo4_3Kingaku1_1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku1_1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1_1C.TabIndex = 3
        Me.txtFhyo4_3Kingaku1_1C.TabStop = False
        Me.txtFhyo4_3Kingaku1_1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_3Kingaku1_1C.Value = Nothing
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine116.Location = New System.Drawing.Point(0, 146)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine116.TabIndex = 1783
        Me.JalnorexLine116.TabStop = False
        '
        'lblFhyo4_3Kingaku1x2
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku1x2.Appearance = Appearance59
        Me.lblFhyo4_3Kingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku1x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku1x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku1x2.Location = New System.Drawing.Point(2, 167)
        Me.lblFhyo4_3Kingaku1x2.Name = "lblFhyo4_3Kingaku1x2"
        Me.lblFhyo4_3Kingaku1x2.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_3Kingaku1x2.TabIndex = 1782
        Me.lblFhyo4_3Kingaku1x2.Text = "（付表４－３ ①）"
        '
        'txtFhyo4_3Kingaku1B
        '
        Me.txtFhyo4_3Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_3Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyFormatText
        Me.txtFhyo4_3Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_3Kingaku1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1B.Location = New System.Drawing.Point(421, 155)
        Me.txtFhyo4_3Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1B.Name = "txtFhyo4_3Kingaku1B"
        Me.txtFhyo4_3Kingaku1B.ReadOnly = True
        Me.txtFhyo4_3Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtFhyo4_3Kingaku1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1B.TabIndex = 6
        Me.txtFhyo4_3Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_3Kingaku1B.Value = Nothing
        '
        'txtFhyo4_3Kingaku1A
        '
        Me.txtFhyo4_3Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_3Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyFormatText
        Me.txtFhyo4_3Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_3Kingaku1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo4_3Kingaku1A.Location = New System.Drawing.Point(209, 155)
        Me.txtFhyo4_3Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1A.Name = "txtFhyo4_3Kingaku1A"
        Me.txtFhyo4_3Kingaku1A.ReadOnly = True
        Me.txtFhyo4_3Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtFhyo4_3Kingaku1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1A.TabIndex = 5
        Me.txtFhyo4_3Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_3Kingaku1A.Value = Nothing
        '
        'txtFhyo5_3Kingaku1B
        '
        Me.txtFhyo5_3Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyFormatText
        Me.txtFhyo5_3Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "╳")
        Me.txtFhyo5_3Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
