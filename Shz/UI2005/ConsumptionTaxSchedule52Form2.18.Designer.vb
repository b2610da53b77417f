Partial Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 128)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 182)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 169)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'lblInput1KbnD2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblInput1KbnD2.Appearance = Appearance1
        Me.lblInput1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnD2.Location = New System.Drawing.Point(662, 22)
        Me.lblInput1KbnD2.Name = "lblInput1KbnD2"
        Me.lblInput1KbnD2.Size = New System.Drawing.Size(159, 20)
        Me.lblInput1KbnD2.TabIndex = 8
        Me.lblInput1KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput1KbnD1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnD1.Appearance = Appearance2
        Me.lblInput1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnD1.Location = New System.Drawing.Point(662, 2)
        Me.lblInput1KbnD1.Name = "lblInput1KbnD1"
        Me.lblInput1KbnD1.Size = New System.Drawing.Size(159, 20)
        Me.lblInput1KbnD1.TabIndex = 7
        Me.lblInput1KbnD1.Text = "合計 Ｄ"
        '
        'lblInput1KbnC2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblInput1KbnC2.Appearance = Appearance3
        Me.lblInput1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnC2.Location = New System.Drawing.Point(501, 22)
        Me.lblInput1KbnC2.Name = "lblInput1KbnC2"
        Me.lblInput1KbnC2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnC2.TabIndex = 6
        Me.lblInput1KbnC2.Text = "Ｃ"
        '
        'lblInput1KbnC1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnC1.Appearance = Appearance4
        Me.lblInput1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnC1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput1KbnC1.Name = "lblInput1KbnC1"
        Me.lblInput1KbnC1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnC1.TabIndex = 5
        Me.lblInput1KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput1KbnB2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblInput1KbnB2.Appearance = Appearance5
        Me.lblInput1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnB2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput1KbnB2.Name = "lblInput1KbnB2"
        Me.lblInput1KbnB2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnB2.TabIndex = 4
        Me.lblInput1KbnB2.Text = "Ｂ"
        '
        'lblInput1KbnB1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnB1.Appearance = Appearance6
        Me.lblInput1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnB1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput1KbnB1.Name = "lblInput1KbnB1"
        Me.lblInput1KbnB1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnB1.TabIndex = 3
        Me.lblInput1KbnB1.Text = "税率４％適用分"
        '
        'lblInput1KbnA2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblInput1KbnA2.Appearance = Appearance7
        Me.lblInput1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput1KbnA2.Name = "lblInput1KbnA2"
        Me.lblInput1KbnA2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnA2.TabIndex = 2
        Me.lblInput1KbnA2.Text = "Ａ"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 310)
        Me.JalnorexLine9.TabIndex = 55
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 310)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'lblInput1KbnA1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblInput1KbnA1.Appearance = Appearance8
        Me.lblInput1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput1KbnA1.Name = "lblInput1KbnA1"
        Me.lblInput1KbnA1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput1KbnA1.TabIndex = 1
        Me.lblInput1KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 310)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'lblInput1Komoku
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblInput1Komoku.Appearance = Appearance9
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
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 310)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 308)
        Me.JalnorexLine4.TabIndex = 11
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 310)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine3.TabIndex = 38
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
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
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 312)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo5_2Kingaku2x2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku2x2.Appearance = Appearance10
        Me.lblFhyo5_2Kingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku2x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku2x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku2x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku2x2.Location = New System.Drawing.Point(0, 190)
        Me.lblFhyo5_2Kingaku2x2.Name = "lblFhyo5_2Kingaku2x2"
        Me.lblFhyo5_2Kingaku2x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku2x2.TabIndex = 17
        Me.lblFhyo5_2Kingaku2x2.Text = "係る消費税額"
        '
        'lblFhyo5_2Kingaku4x3
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku4x3.Appearance = Appearance11
        Me.lblFhyo5_2Kingaku4x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku4x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku4x3.JustifyFull = True
        Me.lblFhyo5_2Kingaku4x3.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku4x3.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku4x3.Location = New System.Drawing.Point(2, 290)
        Me.lblFhyo5_2Kingaku4x3.Name = "lblFhyo5_2Kingaku4x3"
        Me.lblFhyo5_2Kingaku4x3.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku4x3.TabIndex = 32
        Me.lblFhyo5_2Kingaku4x3.Text = "（①＋②－③）"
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
        'pnlBase
        '
        Me.pnlBase.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.MinusComment2Label)
        Me.pnlBase.Controls.Add(Me.MinusComment1Label)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2x3SubTitle)
        Me.pnlBase.Controls.Add(Me.Input3Sub3x2x3Panel)
        Me.pnlBase.Controls.Add(Me.Input3Sub3x2x2Panel)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2x2SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2x1SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x2SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x2x1)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3x1SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub3SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub3x1)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub2)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub2SubTitle)
        Me.pnlBase.Controls.Add(Me.pnlInput3Sub1)
        Me.pnlBase.Controls.Add(Me.lblInput3Sub1SubTitle)
        Me.pnlBase.Controls.Add(Me.lblInput3Title)
        Me.pnlBase.Controls.Add(Me.pnlInput2)
        Me.pnlBase.Controls.Add(Me.lblInput2Title)
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Controls.Add(Me.lblInput1Title)
        Me.pnlBase.Location = New System.Drawing.Point(4, 36)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(841, 475)
        Me.pnlBase.TabIndex = 1
        '
        'MinusComment2Label
        '
        Me.MinusComment2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.MinusComment2Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MinusComment2Label.Location = New System.Drawing.Point(8, 1168)
        Me.MinusComment2Label.Name = "MinusComment2Label"
        Me.MinusComment2Label.Size = New System.Drawing.Size(610, 16)
        Me.MinusComment2Label.TabIndex = 10
        Me.MinusComment2Label.Text = "　なお、印刷の際は2段書きで上段に0円、下段の括弧内にマイナス金額を出力します。"
        '
        'MinusComment1Label
        '
        Me.MinusComment1Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.MinusComment1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MinusComment1Label.Location = New System.Drawing.Point(8, 1149)
        Me.MinusComment1Label.Name = "MinusComment1Label"
        Me.MinusComment1Label.Size = New System.Drawing.Size(464, 16)
        Me.MinusComment1Label.TabIndex = 10
        Me.MinusComment1Label.Text = "※マイナス金額は0円として扱われます。"
        '
        'frmShz8PerFuhyo52
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerFuhyo52"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Input3Sub3x2x3Panel.ResumeLayout(False)
        CType(Me.txtFhyo5_2Keisanshiki30D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku30C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku30B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku30A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku30D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Input3Sub3x2x2Panel.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku29C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku29B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku29A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku29D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku28C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku28B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku28A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku28D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku27C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku27B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku27A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku27D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku26C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku26B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku26A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku26D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku25C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku25B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku25A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku25D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku24C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku24B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku24A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku24D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku23C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku23D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku22C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku22B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku22D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku21C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku21B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku21D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku20C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku20B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku20D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub3x2x1.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku19C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku19B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku19D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub3x1.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku18C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku18B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku18D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub2.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku17C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku17B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku16C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku16B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku16A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku17D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku16D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku15D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub1.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku11DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtFhyo5_2Shiireritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtFhyo4Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBase.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
