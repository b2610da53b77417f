Partial Class frmShz6ShuShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKampuKinyu1
        '
        appearance159.BorderColor = System.Drawing.Color.Black
        appearance159.TextHAlignAsString = "Center"
        appearance159.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu1.Appearance = appearance159
        Me.lblKampuKinyu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu1.JustifyPaddingLeft = 10
        Me.lblKampuKinyu1.JustifyPaddingRight = 10
        Me.lblKampuKinyu1.Location = New System.Drawing.Point(8, 550)
        Me.lblKampuKinyu1.Name = "lblKampuKinyu1"
        Me.lblKampuKinyu1.Size = New System.Drawing.Size(11, 112)
        Me.lblKampuKinyu1.TabIndex = 1266
        Me.lblKampuKinyu1.Text = "還付を受けようと"
        '
        'lblKampuKinyu3
        '
        appearance160.BorderColor = System.Drawing.Color.Black
        appearance160.TextHAlignAsString = "Center"
        appearance160.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu3.Appearance = appearance160
        Me.lblKampuKinyu3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKampuKinyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu3.Location = New System.Drawing.Point(5, 539)
        Me.lblKampuKinyu3.Name = "lblKampuKinyu3"
        Me.lblKampuKinyu3.Size = New System.Drawing.Size(26, 136)
        Me.lblKampuKinyu3.TabIndex = 1402
        '
        'txtYubinkyokuName
        '
        Me.txtYubinkyokuName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtYubinkyokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYubinkyokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYubinkyokuName.Location = New System.Drawing.Point(149, 651)
        Me.txtYubinkyokuName.MaxLength = 24
        Me.txtYubinkyokuName.Name = "txtYubinkyokuName"
        Me.txtYubinkyokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYubinkyokuName.Size = New System.Drawing.Size(198, 21)
        Me.txtYubinkyokuName.TabIndex = 340
        Me.txtYubinkyokuName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblYubinkyokuName2
        '
        appearance161.BorderColor = System.Drawing.Color.Black
        appearance161.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName2.Appearance = appearance161
        Me.lblYubinkyokuName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYubinkyokuName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName2.JustifyPaddingLeft = 5
        Me.lblYubinkyokuName2.JustifyPaddingRight = 5
        Me.lblYubinkyokuName2.Location = New System.Drawing.Point(146, 647)
        Me.lblYubinkyokuName2.Name = "lblYubinkyokuName2"
        Me.lblYubinkyokuName2.Size = New System.Drawing.Size(204, 28)
        Me.lblYubinkyokuName2.TabIndex = 1401
        '
        'lblZeimushoSeiri3
        '
        appearance162.BorderColor = System.Drawing.Color.Black
        appearance162.TextHAlignAsString = "Center"
        appearance162.TextVAlignAsString = "Middle"
        Me.lblZeimushoSeiri3.Appearance = appearance162
        Me.lblZeimushoSeiri3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri3.JustifyPaddingLeft = 5
        Me.lblZeimushoSeiri3.JustifyPaddingRight = 5
        Me.lblZeimushoSeiri3.Location = New System.Drawing.Point(288, 674)
        Me.lblZeimushoSeiri3.Name = "lblZeimushoSeiri3"
        Me.lblZeimushoSeiri3.Size = New System.Drawing.Size(62, 25)
        Me.lblZeimushoSeiri3.TabIndex = 1399
        '
        'lblZeimushoSeiri2
        '
        appearance163.BorderColor = System.Drawing.Color.Black
        appearance163.TextVAlignAsString = "Middle"
        Me.lblZeimushoSeiri2.Appearance = appearance163
        Me.lblZeimushoSeiri2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri2.JustifyPaddingLeft = 5
        Me.lblZeimushoSeiri2.JustifyPaddingRight = 5
        Me.lblZeimushoSeiri2.Location = New System.Drawing.Point(116, 674)
        Me.lblZeimushoSeiri2.Name = "lblZeimushoSeiri2"
        Me.lblZeimushoSeiri2.Size = New System.Drawing.Size(173, 25)
        Me.lblZeimushoSeiri2.TabIndex = 1398
        '
        'lblZeimushoSeiri1
        '
        appearance164.BorderColor = System.Drawing.Color.Black
        appearance164.TextHAlignAsString = "Center"
        appearance164.TextVAlignAsString = "Middle"
        Me.lblZeimushoSeiri1.Appearance = appearance164
        Me.lblZeimushoSeiri1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri1.Location = New System.Drawing.Point(5, 674)
        Me.lblZeimushoSeiri1.Name = "lblZeimushoSeiri1"
        Me.lblZeimushoSeiri1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZeimushoSeiri1.Size = New System.Drawing.Size(112, 25)
        Me.lblZeimushoSeiri1.TabIndex = 1397
        Me.lblZeimushoSeiri1.Text = "※税務署整理欄"
        '
        'txtYokinNo2
        '
        Me.txtYokinNo2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtYokinNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo2.Format = "aA9"
        Me.txtYokinNo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo2.Location = New System.Drawing.Point(250, 623)
        Me.txtYokinNo2.MaxLength = 8
        Me.txtYokinNo2.Name = "txtYokinNo2"
        Me.txtYokinNo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokinNo2.Size = New System.Drawing.Size(70, 21)
        Me.txtYokinNo2.TabIndex = 39
        Me.txtYokinNo2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtYokinNo1
        '
        Me.txtYokinNo1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo1.Format = "aA9"
        Me.txtYokinNo1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo1.Location = New System.Drawing.Point(173, 623)
        Me.txtYokinNo1.MaxLength = 5
        Me.txtYokinNo1.Name = "txtYokinNo1"
        Me.txtYokinNo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokinNo1.Size = New System.Drawing.Size(45, 21)
        Me.txtYokinNo1.TabIndex = 38
        Me.txtYokinNo1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine60.Location = New System.Drawing.Point(318, 322)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine60.TabIndex = 1395
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine59.Location = New System.Drawing.Point(282, 322)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine59.TabIndex = 1394
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalRight
        Me.JalnorexLine54.Location = New System.Drawing.Point(282, 2)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine54.TabIndex = 1365
        Me.JalnorexLine54.TabStop = False
        '
        'lblHaifun
        '
        appearance165.TextHAlignAsString = "Center"
        appearance165.TextVAlignAsString = "Bottom"
        Me.lblHaifun.Appearance = appearance165
        Me.lblHaifun.AutoSize = True
        Me.lblHaifun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHaifun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifun.Location = New System.Drawing.Point(222, 625)
        Me.lblHaifun.Name = "lblHaifun"
        Me.lblHaifun.Size = New System.Drawing.Size(21, 17)
        Me.lblHaifun.TabIndex = 1389
        Me.lblHaifun.Text = "－"
        '
        'chkTokureiMuko
        '
        appearance166.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance166.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance166.FontData.SizeInPoints = 11.0!
        appearance166.TextHAlignAsString = "Right"
        appearance166.TextVAlignAsString = "Middle"
        Me.chkTokureiMuko.Appearance = appearance166
        Me.chkTokureiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiMuko.Location = New System.Drawing.Point(295, 124)
        Me.chkTokureiMuko.Name = "chkTokureiMuko"
        Me.chkTokureiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureiMuko.TabIndex = 9
        Me.chkTokureiMuko.Text = "無"
        '
        'chkTokureiYuko
        '
        appearance167.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance167.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance167.FontData.SizeInPoints = 11.0!
        appearance167.TextHAlignAsString = "Right"
        appearance167.TextVAlignAsString = "Middle"
        Me.chkTokureiYuko.Appearance = appearance167
        Me.chkTokureiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiYuko.Location = New System.Drawing.Point(228, 124)
        Me.chkTokureiYuko.Name = "chkTokureiYuko"
        Me.chkTokureiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureiYuko.TabIndex = 8
        Me.chkTokureiYuko.Text = "有"
        '
        'chkGenkinShugiMuko
        '
        appearance168.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance168.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance168.FontData.SizeInPoints = 11.0!
        appearance168.TextHAlignAsString = "Right"
        appearance168.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiMuko.Appearance = appearance168
        Me.chkGenkinShugiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.Location = New System.Drawing.Point(295, 95)
        Me.chkGenkinShugiMuko.Name = "chkGenkinShugiMuko"
        Me.chkGenkinShugiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinShugiMuko.TabIndex = 7
        Me.chkGenkinShugiMuko.Text = "無"
        '
        'chkGenkinShugiYuko
        '
        appearance169.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance169.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance169.FontData.SizeInPoints = 11.0!
        appearance169.TextHAlignAsString = "Right"
        appearance169.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiYuko.Appearance = appearance169
        Me.chkGenkinShugiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiYuko.Location = New System.Drawing.Point(228, 95)
        Me.chkGenkinShugiYuko.Name = "chkGenkinShugiYuko"
        Me.chkGenkinShugiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinShugiYuko.TabIndex = 6
        Me.chkGenkinShugiYuko.Text = "有"
        '
        'chkKojiShinkoKijunMuko
        '
        appearance170.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance170.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance170.FontData.SizeInPoints = 11.0!
        appearance170.TextHAlignAsString = "Right"
        appearance170.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunMuko.Appearance = appearance170
        Me.chkKojiShinkoKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunMuko.Location = New System.Drawing.Point(295, 66)
        Me.chkKojiShinkoKijunMuko.Name = "chkKojiShinkoKijunMuko"
        Me.chkKojiShinkoKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojiShinkoKijunMuko.TabIndex = 5
        Me.chkKojiShinkoKijunMuko.Text = "無"
        '
        'chkKojiShinkoKijunYuko
        '
        appearance171.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance171.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance171.FontData.SizeInPoints = 11.0!
        appearance171.TextHAlignAsString = "Right"
        appearance171.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunYuko.Appearance = appearance171
        Me.chkKojiShinkoKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.Location = New System.Drawing.Point(228, 66)
        Me.chkKojiShinkoKijunYuko.Name = "chkKojiShinkoKijunYuko"
        Me.chkKojiShinkoKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojiShinkoKijunYuko.TabIndex = 4
        Me.chkKojiShinkoKijunYuko.Text = "有"
        '
        'chkNobebaraiKijunMuko
        '
        appearance172.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance172.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance172.FontData.SizeInPoints = 11.0!
        appearance172.TextHAlignAsString = "Right"
        appearance172.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunMuko.Appearance = appearance172
        Me.chkNobebaraiKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.Location = New System.Drawing.Point(295, 37)
        Me.chkNobebaraiKijunMuko.Name = "chkNobebaraiKijunMuko"
        Me.chkNobebaraiKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunMuko.TabIndex = 3
        Me.chkNobebaraiKijunMuko.Text = "無"
        '
        'chkNobebaraiKijunYuko
        '
        appearance173.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance173.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance173.FontData.SizeInPoints = 11.0!
        appearance173.TextHAlignAsString = "Right"
        appearance173.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunYuko.Appearance = appearance173
        Me.chkNobebaraiKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.Location = New System.Drawing.Point(228, 37)
        Me.chkNobebaraiKijunYuko.Name = "chkNobebaraiKijunYuko"
        Me.chkNobebaraiKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunYuko.TabIndex = 2
        Me.chkNobebaraiKijunYuko.Text = "有"
        '
        'lblKojiShinkoKijun2
        '
        appearance174.BorderColor = System.Drawing.Color.Black
        appearance174.TextHAlignAsString = "Center"
        appearance174.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun2.Appearance = appearance174
        Me.lblKojiShinkoKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojiShinkoKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun2.Location = New System.Drawing.Point(216, 61)
        Me.lblKojiShinkoKijun2.Name = "lblKojiShinkoKijun2"
        Me.lblKojiShinkoKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKojiShinkoKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKojiShinkoKijun2.TabIndex = 1371
        '
        'lblNobebaraiKijun2
        '
        appearance175.BorderColor = System.Drawing.Color.Black
        appearance175.TextHAlignAsString = "Center"
        appearance175.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun2.Appearance = appearance175
        Me.lblNobebaraiKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun2.Location = New System.Drawing.Point(216, 32)
        Me.lblNobebaraiKijun2.Name = "lblNobebaraiKijun2"
        Me.lblNobebaraiKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNobebaraiKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblNobebaraiKijun2.TabIndex = 1370
        '
        'lblTokureitekiyo1
        '
        appearance176.BorderColor = System.Drawing.Color.Black
        appearance176.TextHAlignAsString = "Center"
        appearance176.TextVAlignAsString = "Middle"
        Me.lblTokureitekiyo1.Appearance = appearance176
        Me.lblTokureitekiyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureitekiyo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokureitekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureitekiyo1.JustifyFull = True
        Me.lblTokureitekiyo1.JustifyPaddingLeft = 10
        Me.lblTokureitekiyo1.JustifyPaddingRight = 10
        Me.lblTokureitekiyo1.Location = New System.Drawing.Point(30, 321)
        Me.lblTokureitekiyo1.Name = "lblTokureitekiyo1"
        Me.lblTokureitekiyo1.Size = New System.Drawing.Size(187, 30)
        Me.lblTokureitekiyo1.TabIndex = 1334
        Me.lblTokureitekiyo1.Text = "特例計算適用(令57③)"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalBottom
        Me.JalnorexLine48.Location = New System.Drawing.Point(259, 297)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine48.TabIndex = 1333
        Me.JalnorexLine48.TabStop = False
        '
        'lblBango36
        '
        appearance1.BorderColor = System.Drawing.Color.Black
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblBango36.Appearance = appearance1
        Me.lblBango36.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango36.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango36.Location = New System.Drawing.Point(349, 297)
        Me.lblBango36.Name = "lblBango36"
        Me.lblBango36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango36.Size = New System.Drawing.Size(25, 25)
        Me.lblBango36.TabIndex = 1332
        Me.lblBango36.Text = "43"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalBottom
        Me.JalnorexLine47.Location = New System.Drawing.Point(259, 297)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine47.TabIndex = 1331
        Me.JalnorexLine47.TabStop = False
        '
        'lblKazeiUriage6Kingaku
        '
        appearance2.BorderColor = System.Drawing.Color.Black
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage6Kingaku.Appearance = appearance2
        Me.lblKazeiUriage6Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage6Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage6Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage6Kingaku.Location = New System.Drawing.Point(51, 297)
        Me.lblKazeiUriage6Kingaku.Name = "lblKazeiUriage6Kingaku"
        Me.lblKazeiUriage6Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage6Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage6Kingaku.TabIndex = 1328
        Me.lblKazeiUriage6Kingaku.Text = "第6種"
        '
        'txtKazeiUriage5Rate
        '
        Me.txtKazeiUriage5Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage5Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Rate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriage5Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage5Rate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiUriage5Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage5Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage5Rate.Location = New System.Drawing.Point(277, 275)
        Me.txtKazeiUriage5Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage5Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Rate.Name = "txtKazeiUriage5Rate"
        Me.txtKazeiUriage5Rate.ReadOnly = True
        Me.txtKazeiUriage5Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage5Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage5Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiUriage5Rate.TabIndex = 20
        Me.txtKazeiUriage5Rate.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKazeiUriage5Rate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriage5Rate.Value = Nothing
        '
        'lblBango35
        '
        appearance3.BorderColor = System.Drawing.Color.Black
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblBango35.Appearance = appearance3
        Me.lblBango35.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango35.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango35.Location = New System.Drawing.Point(349, 273)
        Me.lblBango35.Name = "lblBango35"
        Me.lblBango35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango35.Size = New System.Drawing.Size(25, 25)
        Me.lblBango35.TabIndex = 1326
        Me.lblBango35.Text = "42"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalBottom
        Me.JalnorexLine46.Location = New System.Drawing.Point(259, 273)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine46.TabIndex = 1325
        Me.JalnorexLine46.TabStop = False
        '
        'lblKazeiUriage5Kingaku
        '
        appearance4.BorderColor = System.Drawing.Color.Black
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage5Kingaku.Appearance = appearance4
        Me.lblKazeiUriage5Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage5Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage5Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage5Kingaku.Location = New System.Drawing.Point(51, 273)
        Me.lblKazeiUriage5Kingaku.Name = "lblKazeiUriage5Kingaku"
        Me.lblKazeiUriage5Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage5Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage5Kingaku.TabIndex = 1322
        Me.lblKazeiUriage5Kingaku.Text = "第5種"
        '
        'txtKazeiUriage4Rate
        '
        Me.txtKazeiUriage4Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage4Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage4Rate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriage4Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage4Rate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiUriage4Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage4Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage4Rate.Location = New System.Drawing.Point(277, 251)
        Me.txtKazeiUriage4Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage4Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage4Rate.Name = "txtKazeiUriage4Rate"
        Me.txtKazeiUriage4Rate.ReadOnly = True
        Me.txtKazeiUriage4Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage4Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage4Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtKazeiUriage4Rate.TabIndex = 19
        Me.txtKazeiUriage4Rate.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKazeiUriage4Rate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriage4Rate.Value = Nothing
        '
        'lblBango34
        '
        appearance5.BorderColor = System.Drawing.Color.Black
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblBango34.Appearance = appearance5
        Me.lblBango34.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango34.Location = New System.Drawing.Point(349, 249)
        Me.lblBango34.Name = "lblBango34"
        Me.lblBango34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango34.Size = New System.Drawing.Size(25, 25)
        Me.lblBango34.TabIndex = 1320
        Me.lblBango34.Text = "39"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalBottom
        Me.JalnorexLine45.Location = New System.Drawing.Point(259, 249)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine45.TabIndex = 1319
        Me.JalnorexLine45.TabStop = False
        '
        'lblKazeiUriage4Kingaku
        '
        appearance6.BorderColor = System.Drawing.Color.Black
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage4Kingaku.Appearance = appearance6
        Me.lblKazeiUriage4Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage4Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage4Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage4Kingaku.Location = New System.Drawing.Point(51, 249)
        Me.lblKazeiUriage4Kingaku.Name = "lblKazeiUriage4Kingaku"
        Me.lblKazeiUriage4Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage4Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage4Kingaku.TabIndex = 1316
        Me.lblKazeiUriage4Kingaku.Text = "第4種"
        '
        'txtKazeiUriage3Rate
        '
        Me.txtKazeiUriage3Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage3Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
