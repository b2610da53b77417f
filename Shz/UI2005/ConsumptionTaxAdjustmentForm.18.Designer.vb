Partial Class frmShz10PerFuhyo52
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblInput3Sub1KbnC2
        '
        Me.lblInput3Sub1KbnC2.TabIndex = 10
        Me.lblInput3Sub1KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub1KbnC1
        '
        Appearance166.TextHAlignAsString = "Center"
        Appearance166.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnC1.Appearance = Appearance166
        Me.lblInput3Sub1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnC1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput3Sub1KbnC1.Name = "lblInput3Sub1KbnC1"
        Me.lblInput3Sub1KbnC1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub1KbnC1.TabIndex = 3
        Me.lblInput3Sub1KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub1KbnB2
        '
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnB2.Appearance = Appearance167
        Me.lblInput3Sub1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnB2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput3Sub1KbnB2.Name = "lblInput3Sub1KbnB2"
        Me.lblInput3Sub1KbnB2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub1KbnB2.TabIndex = 9
        Me.lblInput3Sub1KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub1KbnB1
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnB1.Appearance = Appearance168
        Me.lblInput3Sub1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnB1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput3Sub1KbnB1.Name = "lblInput3Sub1KbnB1"
        Me.lblInput3Sub1KbnB1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub1KbnB1.TabIndex = 2
        Me.lblInput3Sub1KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub1KbnA2
        '
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnA2.Appearance = Appearance169
        Me.lblInput3Sub1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput3Sub1KbnA2.Name = "lblInput3Sub1KbnA2"
        Me.lblInput3Sub1KbnA2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub1KbnA2.TabIndex = 8
        Me.lblInput3Sub1KbnA2.Text = "Ａ"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine28.TabIndex = 55
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine29.TabIndex = 54
        Me.JalnorexLine29.TabStop = False
        '
        'lblInput3Sub1KbnA1
        '
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnA1.Appearance = Appearance170
        Me.lblInput3Sub1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput3Sub1KbnA1.Name = "lblInput3Sub1KbnA1"
        Me.lblInput3Sub1KbnA1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub1KbnA1.TabIndex = 1
        Me.lblInput3Sub1KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine30.TabIndex = 53
        Me.JalnorexLine30.TabStop = False
        '
        'lblInput3Sub1Komoku
        '
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1Komoku.Appearance = Appearance171
        Me.lblInput3Sub1Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1Komoku.JustifyFull = True
        Me.lblInput3Sub1Komoku.JustifyPaddingLeft = 20
        Me.lblInput3Sub1Komoku.JustifyPaddingRight = 20
        Me.lblInput3Sub1Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub1Komoku.Name = "lblInput3Sub1Komoku"
        Me.lblInput3Sub1Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput3Sub1Komoku.TabIndex = 0
        Me.lblInput3Sub1Komoku.Text = "項目"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine31.TabIndex = 51
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine32.TabIndex = 52
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 327)
        Me.JalnorexLine33.TabIndex = 7
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine34.TabIndex = 59
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine35.TabIndex = 1
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(2, 331)
        Me.JalnorexLine36.TabIndex = 0
        Me.JalnorexLine36.TabStop = False
        '
        'lblFhyo5_2Kingaku7x2
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku7x2.Appearance = Appearance172
        Me.lblFhyo5_2Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku7x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku7x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku7x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku7x2.Location = New System.Drawing.Point(25, 104)
        Me.lblFhyo5_2Kingaku7x2.Name = "lblFhyo5_2Kingaku7x2"
        Me.lblFhyo5_2Kingaku7x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku7x2.TabIndex = 21
        Me.lblFhyo5_2Kingaku7x2.Text = "（卸売業）"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(24, 84)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 245)
        Me.JalnorexLine38.TabIndex = 65
        Me.JalnorexLine38.TabStop = False
        '
        'lblInput3Sub1SubTitle
        '
        Me.lblInput3Sub1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1SubTitle.Location = New System.Drawing.Point(8, 563)
        Me.lblInput3Sub1SubTitle.Name = "lblInput3Sub1SubTitle"
        Me.lblInput3Sub1SubTitle.Size = New System.Drawing.Size(360, 16)
        Me.lblInput3Sub1SubTitle.TabIndex = 5
        Me.lblInput3Sub1SubTitle.Text = "(1) 事業区分別の課税売上高（税抜き）の明細"
        '
        'lblInput3Title
        '
        Me.lblInput3Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Title.Location = New System.Drawing.Point(2, 545)
        Me.lblInput3Title.Name = "lblInput3Title"
        Me.lblInput3Title.Size = New System.Drawing.Size(470, 16)
        Me.lblInput3Title.TabIndex = 4
        Me.lblInput3Title.Text = "Ⅲ ２種類以上の事業を営む事業者の場合の控除対象仕入税額"
        '
        'pnlInput2
        '
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnAUnit1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnBUnit1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnCUnit1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnXUnit1)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Shiireritsu)
        Me.pnlInput2.Controls.Add(Me.lblFhyo5_2Kingaku5x1)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5C)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5B)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5A)
        Me.pnlInput2.Controls.Add(Me.txtFhyo5_2Kingaku5X)
        Me.pnlInput2.Controls.Add(Me.lblFhyo5_2Kingaku5No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnX2)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnX1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnC2)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnC1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnB2)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnB1)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnA2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput2.Controls.Add(Me.lblInput2KbnA1)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput2.Controls.Add(Me.lblInput2Komoku)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput2.Location = New System.Drawing.Point(0, 439)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(823, 84)
        Me.pnlInput2.TabIndex = 3
        '
        'lblInput2KbnAUnit1
        '
        Me.lblInput2KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnAUnit1.Location = New System.Drawing.Point(324, 45)
        Me.lblInput2KbnAUnit1.Name = "lblInput2KbnAUnit1"
        Me.lblInput2KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnAUnit1.TabIndex = 1780
        Me.lblInput2KbnAUnit1.Text = "円"
        '
        'lblInput2KbnBUnit1
        '
        Me.lblInput2KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnBUnit1.Location = New System.Drawing.Point(485, 45)
        Me.lblInput2KbnBUnit1.Name = "lblInput2KbnBUnit1"
        Me.lblInput2KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnBUnit1.TabIndex = 1779
        Me.lblInput2KbnBUnit1.Text = "円"
        '
        'lblInput2KbnCUnit1
        '
        Me.lblInput2KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnCUnit1.Location = New System.Drawing.Point(647, 45)
        Me.lblInput2KbnCUnit1.Name = "lblInput2KbnCUnit1"
        Me.lblInput2KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnCUnit1.TabIndex = 1778
        Me.lblInput2KbnCUnit1.Text = "円"
        '
        'lblInput2KbnXUnit1
        '
        Me.lblInput2KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnXUnit1.Location = New System.Drawing.Point(807, 45)
        Me.lblInput2KbnXUnit1.Name = "lblInput2KbnXUnit1"
        Me.lblInput2KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput2KbnXUnit1.TabIndex = 1777
        Me.lblInput2KbnXUnit1.Text = "円"
        '
        'txtFhyo5_2Shiireritsu
        '
        Me.txtFhyo5_2Shiireritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Shiireritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Shiireritsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Shiireritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Shiireritsu.Location = New System.Drawing.Point(115, 54)
        Me.txtFhyo5_2Shiireritsu.MaxLength = 4
        Me.txtFhyo5_2Shiireritsu.Name = "txtFhyo5_2Shiireritsu"
        Me.txtFhyo5_2Shiireritsu.ReadOnly = True
        Me.txtFhyo5_2Shiireritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Shiireritsu.Size = New System.Drawing.Size(36, 20)
        Me.txtFhyo5_2Shiireritsu.TabIndex = 24
        Me.txtFhyo5_2Shiireritsu.TabStop = False
        Me.txtFhyo5_2Shiireritsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblFhyo5_2Kingaku5x1
        '
        Me.lblFhyo5_2Kingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku5x1.Location = New System.Drawing.Point(2, 58)
        Me.lblFhyo5_2Kingaku5x1.Name = "lblFhyo5_2Kingaku5x1"
        Me.lblFhyo5_2Kingaku5x1.Size = New System.Drawing.Size(110, 16)
        Me.lblFhyo5_2Kingaku5x1.TabIndex = 10
        Me.lblFhyo5_2Kingaku5x1.Text = "④Ｘみなし仕入率"
        '
        'txtFhyo5_2Kingaku5C
        '
        Me.txtFhyo5_2Kingaku5C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku5C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5C.Location = New System.Drawing.Point(503, 56)
        Me.txtFhyo5_2Kingaku5C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5C.Name = "txtFhyo5_2Kingaku5C"
        Me.txtFhyo5_2Kingaku5C.ReadOnly = True
        Me.txtFhyo5_2Kingaku5C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku5C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5C.TabIndex = 27
        Me.txtFhyo5_2Kingaku5C.TabStop = False
        Me.txtFhyo5_2Kingaku5C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku5C.Value = Nothing
        '
        'txtFhyo5_2Kingaku5B
        '
        Me.txtFhyo5_2Kingaku5B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku5B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5B.Location = New System.Drawing.Point(342, 56)
        Me.txtFhyo5_2Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5B.Name = "txtFhyo5_2Kingaku5B"
        Me.txtFhyo5_2Kingaku5B.ReadOnly = True
        Me.txtFhyo5_2Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku5B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5B.TabIndex = 26
        Me.txtFhyo5_2Kingaku5B.TabStop = False
        Me.txtFhyo5_2Kingaku5B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku5B.Value = Nothing
        '
        'txtFhyo5_2Kingaku5A
        '
        Me.txtFhyo5_2Kingaku5A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku5A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5A.Location = New System.Drawing.Point(181, 56)
        Me.txtFhyo5_2Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5A.Name = "txtFhyo5_2Kingaku5A"
        Me.txtFhyo5_2Kingaku5A.ReadOnly = True
        Me.txtFhyo5_2Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku5A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5A.TabIndex = 25
        Me.txtFhyo5_2Kingaku5A.TabStop = False
        Me.txtFhyo5_2Kingaku5A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku5A.Value = Nothing
        '
        'txtFhyo5_2Kingaku5X
        '
        Me.txtFhyo5_2Kingaku5X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku5X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku5X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku5X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku5X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku5X.Location = New System.Drawing.Point(664, 56)
        Me.txtFhyo5_2Kingaku5X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku5X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku5X.Name = "txtFhyo5_2Kingaku5X"
        Me.txtFhyo5_2Kingaku5X.ReadOnly = True
        Me.txtFhyo5_2Kingaku5X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku5X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku5X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku5X.TabIndex = 28
        Me.txtFhyo5_2Kingaku5X.TabStop = False
        Me.txtFhyo5_2Kingaku5X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku5X.Value = Nothing
        '
        'lblFhyo5_2Kingaku5No
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku5No.Appearance = Appearance175
        Me.lblFhyo5_2Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku5No.Location = New System.Drawing.Point(158, 43)
        Me.lblFhyo5_2Kingaku5No.Name = "lblFhyo5_2Kingaku5No"
        Me.lblFhyo5_2Kingaku5No.Size = New System.Drawing.Size(20, 39)
        Me.lblFhyo5_2Kingaku5No.TabIndex = 12
        Me.lblFhyo5_2Kingaku5No.Text = "⑤"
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
        'lblInput2KbnX2
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblInput2KbnX2.Appearance = Appearance176
        Me.lblInput2KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnX2.Location = New System.Drawing.Point(662, 22)
        Me.lblInput2KbnX2.Name = "lblInput2KbnX2"
        Me.lblInput2KbnX2.Size = New System.Drawing.Size(159, 20)
        Me.lblInput2KbnX2.TabIndex = 8
        Me.lblInput2KbnX2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput2KbnX1
        '
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnX1.Appearance = Appearance177
        Me.lblInput2KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnX1.Location = New System.Drawing.Point(662, 2)
        Me.lblInput2KbnX1.Name = "lblInput2KbnX1"
        Me.lblInput2KbnX1.Size = New System.Drawing.Size(159, 20)
        Me.lblInput2KbnX1.TabIndex = 7
        Me.lblInput2KbnX1.Text = "旧税率分小計 Ｘ"
        '
        'lblInput2KbnC2
        '
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblInput2KbnC2.Appearance = Appearance178
        Me.lblInput2KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnC2.Location = New System.Drawing.Point(501, 22)
        Me.lblInput2KbnC2.Name = "lblInput2KbnC2"
        Me.lblInput2KbnC2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnC2.TabIndex = 6
        Me.lblInput2KbnC2.Text = "Ｃ"
        '
        'lblInput2KbnC1
        '
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnC1.Appearance = Appearance179
        Me.lblInput2KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnC1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput2KbnC1.Name = "lblInput2KbnC1"
        Me.lblInput2KbnC1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnC1.TabIndex = 5
        Me.lblInput2KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput2KbnB2
        '
        Appearance180.TextHAlignAsString = "Center"
        Appearance180.TextVAlignAsString = "Middle"
        Me.lblInput2KbnB2.Appearance = Appearance180
        Me.lblInput2KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
