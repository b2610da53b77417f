Partial Public Class frmShzKazeiTorihikiF
    Inherits frmShzTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblGenkasyokyakuhi
        '
        appearance2.BorderColor = System.Drawing.Color.Black
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblGenkasyokyakuhi.Appearance = appearance2
        Me.lblGenkasyokyakuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkasyokyakuhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGenkasyokyakuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkasyokyakuhi.JustifyFull = True
        Me.lblGenkasyokyakuhi.Location = New System.Drawing.Point(44, 284)
        Me.lblGenkasyokyakuhi.Name = "lblGenkasyokyakuhi"
        Me.lblGenkasyokyakuhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGenkasyokyakuhi.Size = New System.Drawing.Size(133, 20)
        Me.lblGenkasyokyakuhi.TabIndex = 957
        Me.lblGenkasyokyakuhi.Text = "減 価 償 却 費"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(35, 234)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine22.TabIndex = 1245
        Me.JalnorexLine22.TabStop = False
        '
        'lblShuzenhi
        '
        appearance3.BorderColor = System.Drawing.Color.Black
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblShuzenhi.Appearance = appearance3
        Me.lblShuzenhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuzenhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenhi.JustifyFull = True
        Me.lblShuzenhi.Location = New System.Drawing.Point(44, 245)
        Me.lblShuzenhi.Name = "lblShuzenhi"
        Me.lblShuzenhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShuzenhi.Size = New System.Drawing.Size(133, 20)
        Me.lblShuzenhi.TabIndex = 950
        Me.lblShuzenhi.Text = "修　　 繕　　 費"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(35, 195)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine20.TabIndex = 1244
        Me.JalnorexLine20.TabStop = False
        '
        'lblSongaiHokenryo
        '
        appearance4.BorderColor = System.Drawing.Color.Black
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblSongaiHokenryo.Appearance = appearance4
        Me.lblSongaiHokenryo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSongaiHokenryo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSongaiHokenryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSongaiHokenryo.JustifyFull = True
        Me.lblSongaiHokenryo.Location = New System.Drawing.Point(44, 206)
        Me.lblSongaiHokenryo.Name = "lblSongaiHokenryo"
        Me.lblSongaiHokenryo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSongaiHokenryo.Size = New System.Drawing.Size(133, 20)
        Me.lblSongaiHokenryo.TabIndex = 1198
        Me.lblSongaiHokenryo.Text = "損 害 保 険 料"
        '
        'lblSozeikoka
        '
        appearance5.BorderColor = System.Drawing.Color.Black
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblSozeikoka.Appearance = appearance5
        Me.lblSozeikoka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSozeikoka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSozeikoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeikoka.JustifyFull = True
        Me.lblSozeikoka.Location = New System.Drawing.Point(44, 167)
        Me.lblSozeikoka.Name = "lblSozeikoka"
        Me.lblSozeikoka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSozeikoka.Size = New System.Drawing.Size(133, 20)
        Me.lblSozeikoka.TabIndex = 923
        Me.lblSozeikoka.Text = "租　税　公　課"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(35, 38)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine18.TabIndex = 1243
        Me.JalnorexLine18.TabStop = False
        '
        'lblKenrikin
        '
        appearance6.BorderColor = System.Drawing.Color.Black
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKenrikin.Appearance = appearance6
        Me.lblKenrikin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKenrikin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKenrikin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKenrikin.JustifyFull = True
        Me.lblKenrikin.Location = New System.Drawing.Point(44, 43)
        Me.lblKenrikin.Name = "lblKenrikin"
        Me.lblKenrikin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKenrikin.Size = New System.Drawing.Size(133, 15)
        Me.lblKenrikin.TabIndex = 1242
        Me.lblKenrikin.Text = "礼 金 ・権 利 金"
        '
        'lblKosinryo
        '
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblKosinryo.Appearance = appearance7
        Me.lblKosinryo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKosinryo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKosinryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosinryo.JustifyFull = True
        Me.lblKosinryo.Location = New System.Drawing.Point(44, 59)
        Me.lblKosinryo.Name = "lblKosinryo"
        Me.lblKosinryo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKosinryo.Size = New System.Drawing.Size(133, 15)
        Me.lblKosinryo.TabIndex = 842
        Me.lblKosinryo.Text = "更　   新　   料"
        '
        'lblTintairyo
        '
        appearance8.BorderColor = System.Drawing.Color.Black
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblTintairyo.Appearance = appearance8
        Me.lblTintairyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTintairyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTintairyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTintairyo.JustifyFull = True
        Me.lblTintairyo.Location = New System.Drawing.Point(44, 10)
        Me.lblTintairyo.Name = "lblTintairyo"
        Me.lblTintairyo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTintairyo.Size = New System.Drawing.Size(133, 20)
        Me.lblTintairyo.TabIndex = 839
        Me.lblTintairyo.Text = "賃　   貸　   料"
        '
        'txtKamokuName2
        '
        Me.txtKamokuName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuName2.HighlightText = True
        Me.txtKamokuName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKamokuName2.IsEqualizeText = True
        Me.txtKamokuName2.Location = New System.Drawing.Point(43, 439)
        Me.txtKamokuName2.MaxLength = 16
        Me.txtKamokuName2.Name = "txtKamokuName2"
        Me.txtKamokuName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.KeyDownNext, GrapeCity.Win.Input.KeyActions.KeyDownPrevious})
        Me.txtKamokuName2.Size = New System.Drawing.Size(134, 21)
        Me.txtKamokuName2.TabIndex = 21
        Me.txtKamokuName2.Text = "科     目     名"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine16.Location = New System.Drawing.Point(35, 429)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(150, 40)
        Me.JalnorexLine16.TabIndex = 1241
        Me.JalnorexLine16.TabStop = False
        '
        'lblShunyuKingaku
        '
        appearance9.BorderColor = System.Drawing.Color.Black
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblShunyuKingaku.Appearance = appearance9
        Me.lblShunyuKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuKingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Raised
        Me.lblShunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku.Location = New System.Drawing.Point(4, -1)
        Me.lblShunyuKingaku.Name = "lblShunyuKingaku"
        Me.lblShunyuKingaku.Size = New System.Drawing.Size(32, 157)
        Me.lblShunyuKingaku.TabIndex = 1195
        Me.lblShunyuKingaku.Text = "収" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'txtKamokuName1
        '
        Me.txtKamokuName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuName1.HighlightText = True
        Me.txtKamokuName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKamokuName1.IsEqualizeText = True
        Me.txtKamokuName1.Location = New System.Drawing.Point(43, 87)
        Me.txtKamokuName1.MaxLength = 16
        Me.txtKamokuName1.Name = "txtKamokuName1"
        Me.txtKamokuName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.KeyDownNext, GrapeCity.Win.Input.KeyActions.KeyDownPrevious})
        Me.txtKamokuName1.Size = New System.Drawing.Size(134, 21)
        Me.txtKamokuName1.TabIndex = 5
        Me.txtKamokuName1.Text = "科     目     名"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine14.Location = New System.Drawing.Point(33, 77)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(152, 40)
        Me.JalnorexLine14.TabIndex = 1240
        Me.JalnorexLine14.TabStop = False
        '
        'txtHitsuyoKeihiTotalC
        '
        Me.txtHitsuyoKeihiTotalC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHitsuyoKeihiTotalC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHitsuyoKeihiTotalC.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtHitsuyoKeihiTotalC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHitsuyoKeihiTotalC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHitsuyoKeihiTotalC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHitsuyoKeihiTotalC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHitsuyoKeihiTotalC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHitsuyoKeihiTotalC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHitsuyoKeihiTotalC.Location = New System.Drawing.Point(545, 517)
        Me.txtHitsuyoKeihiTotalC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHitsuyoKeihiTotalC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHitsuyoKeihiTotalC.Name = "txtHitsuyoKeihiTotalC"
        Me.txtHitsuyoKeihiTotalC.ReadOnly = True
        Me.txtHitsuyoKeihiTotalC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.KeyDownNext, GrapeCity.Win.Input.KeyActions.KeyDownPrevious})
        Me.txtHitsuyoKeihiTotalC.Size = New System.Drawing.Size(160, 21)
        Me.txtHitsuyoKeihiTotalC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHitsuyoKeihiTotalC.TabIndex = 1237
        Me.txtHitsuyoKeihiTotalC.TabStop = False
        Me.txtHitsuyoKeihiTotalC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHitsuyoKeihiTotalC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHitsuyoKeihiTotalC.Value = Nothing
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine133.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine133.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine133.Location = New System.Drawing.Point(543, 507)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine133.TabIndex = 1236
        Me.JalnorexLine133.TabStop = False
        '
        'txtHitsuyoKeihiTotalB
        '
        Me.txtHitsuyoKeihiTotalB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHitsuyoKeihiTotalB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHitsuyoKeihiTotalB.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtHitsuyoKeihiTotalB.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHitsuyoKeihiTotalB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHitsuyoKeihiTotalB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHitsuyoKeihiTotalB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHitsuyoKeihiTotalB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHitsuyoKeihiTotalB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHitsuyoKeihiTotalB.Location = New System.Drawing.Point(382, 517)
        Me.txtHitsuyoKeihiTotalB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHitsuyoKeihiTotalB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHitsuyoKeihiTotalB.Name = "txtHitsuyoKeihiTotalB"
        Me.txtHitsuyoKeihiTotalB.ReadOnly = True
        Me.txtHitsuyoKeihiTotalB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.KeyDownNext, GrapeCity.Win.Input.KeyActions.KeyDownPrevious})
        Me.txtHitsuyoKeihiTotalB.Size = New System.Drawing.Size(160, 21)
        Me.txtHitsuyoKeihiTotalB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHitsuyoKeihiTotalB.TabIndex = 1235
        Me.txtHitsuyoKeihiTotalB.TabStop = False
        Me.txtHitsuyoKeihiTotalB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHitsuyoKeihiTotalB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHitsuyoKeihiTotalB.Value = Nothing
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine134.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine134.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine134.Location = New System.Drawing.Point(380, 507)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine134.TabIndex = 1234
        Me.JalnorexLine134.TabStop = False
        '
        'txtHitsuyoKeihiTotalA
        '
        Me.txtHitsuyoKeihiTotalA.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHitsuyoKeihiTotalA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHitsuyoKeihiTotalA.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtHitsuyoKeihiTotalA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHitsuyoKeihiTotalA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHitsuyoKeihiTotalA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHitsuyoKeihiTotalA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHitsuyoKeihiTotalA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtHitsuyoKeihiTotalA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHitsuyoKeihiTotalA.Location = New System.Drawing.Point(219, 517)
        Me.txtHitsuyoKeihiTotalA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtHitsuyoKeihiTotalA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtHitsuyoKeihiTotalA.Name = "txtHitsuyoKeihiTotalA"
        Me.txtHitsuyoKeihiTotalA.ReadOnly = True
        Me.txtHitsuyoKeihiTotalA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.KeyDownNext, GrapeCity.Win.Input.KeyActions.KeyDownPrevious})
        Me.txtHitsuyoKeihiTotalA.Size = New System.Drawing.Size(160, 21)
        Me.txtHitsuyoKeihiTotalA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHitsuyoKeihiTotalA.TabIndex = 1233
        Me.txtHitsuyoKeihiTotalA.TabStop = False
        Me.txtHitsuyoKeihiTotalA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHitsuyoKeihiTotalA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHitsuyoKeihiTotalA.Value = Nothing
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine135.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine135.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine135.Location = New System.Drawing.Point(217, 507)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine135.TabIndex = 1232
        Me.JalnorexLine135.TabStop = False
        '
        'txtTidaiYatinC
        '
        Me.txtTidaiYatinC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTidaiYatinC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTidaiYatinC.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTidaiYatinC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTidaiYatinC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTidaiYatinC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTidaiYatinC.Location = New System.Drawing.Point(545, 361)
        Me.txtTidaiYatinC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTidaiYatinC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTidaiYatinC.Name = "txtTidaiYatinC"
        Me.txtTidaiYatinC.ReadOnly = True
        Me.txtTidaiYatinC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.KeyDownNext, GrapeCity.Win.Input.KeyActions.KeyDownPrevious})
        Me.txtTidaiYatinC.Size = New System.Drawing.Size(160, 21)
        Me.txtTidaiYatinC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinC.TabIndex = 1231
        Me.txtTidaiYatinC.TabStop = False
        Me.txtTidaiYatinC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTidaiYatinC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTidaiYatinC.Value = Nothing
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine8.Location = New System.Drawing.Point(543, 351)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine8.TabIndex = 1230
        Me.JalnorexLine8.TabStop = False
        '
        'txtTidaiYatinB
        '
        Me.txtTidaiYatinB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTidaiYatinB.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTidaiYatinB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTidaiYatinB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTidaiYatinB.Location = New System.Drawing.Point(382, 361)
        Me.txtTidaiYatinB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTidaiYatinB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTidaiYatinB.Name = "txtTidaiYatinB"
        Me.txtTidaiYatinB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.KeyDownNext, GrapeCity.Win.Input.KeyActions.KeyDownPrevious})
        Me.txtTidaiYatinB.Size = New System.Drawing.Size(160, 21)
        Me.txtTidaiYatinB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinB.TabIndex = 18
        Me.txtTidaiYatinB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTidaiYatinB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTidaiYatinB.Value = Nothing
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine9.Location = New System.Drawing.Point(380, 351)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine9.TabIndex = 1229
        Me.JalnorexLine9.TabStop = False
        '
        'txtTidaiYatinA
        '
        Me.txtTidaiYatinA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTidaiYatinA.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTidaiYatinA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTidaiYatinA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiYatinA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTidaiYatinA.Location = New System.Drawing.Point(219, 361)
        Me.txtTidaiYatinA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTidaiYatinA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTidaiYatinA.Name = "txtTidaiYatinA"
        Me.txtTidaiYatinA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.KeyDownNext, GrapeCity.Win.Input.KeyActions.KeyDownPrevious})
        Me.txtTidaiYatinA.Size = New System.Drawing.Size(160, 21)
        Me.txtTidaiYatinA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiYatinA.TabIndex = 17
        Me.txtTidaiYatinA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTidaiYatinA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTidaiYatinA.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine26.Location = New System.Drawing.Point(217, 351)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine26.TabIndex = 1228
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine5.Location = New System.Drawing.Point(544, 315)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(160, 36)
        Me.JalnorexLine5.TabIndex = 1225
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine6.Location = New System.Drawing.Point(543, 312)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine6.TabIndex = 1224
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine100.LineType = Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine100.Location = New System.Drawing.Point(544, 276)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(160, 36)
        Me.JalnorexLine100.TabIndex = 1223
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine101.LineType = Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine101.Location = New System.Drawing.Point(543, 273)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine101.TabIndex = 1222
        Me.JalnorexLine101.TabStop = False
        '
        'txtGenkasyokyakuhiB
        '
        Me.txtGenkasyokyakuhiB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenkasyokyakuhiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenkasyokyakuhiB.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtGenkasyokyakuhiB.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenkasyokyakuhiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGenkasyokyakuhiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkasyokyakuhiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenkasyokyakuhiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtGenkasyokyakuhiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtGenkasyokyakuhiB.Location = New System.Drawing.Point(382, 283)
        Me.txtGenkasyokyakuhiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub

#End Region

End Class
