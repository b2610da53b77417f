Partial Public Class frmShzV272KazeiKeisanFudosan
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.Location = New System.Drawing.Point(35, 273)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine23.TabIndex = 1246
        Me.JalnorexLine23.TabStop = False
        '
        'DepreciationLabel
        '
        Appearance34.BorderColor = System.Drawing.Color.Black
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.DepreciationLabel.Appearance = Appearance34
        Me.DepreciationLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.DepreciationLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.DepreciationLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DepreciationLabel.JustifyFull = True
        Me.DepreciationLabel.Location = New System.Drawing.Point(44, 284)
        Me.DepreciationLabel.Name = "lblGenkasyokyakuhi"
        Me.DepreciationLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DepreciationLabel.Size = New System.Drawing.Size(133, 20)
        Me.DepreciationLabel.TabIndex = 957
        Me.DepreciationLabel.Text = "減 価 償 却 費"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid1
        Me.JalnorexLine22.Location = New System.Drawing.Point(35, 234)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine22.TabIndex = 1245
        Me.JalnorexLine22.TabStop = False
        '
        'lblShuzenhi
        '
        Appearance35.BorderColor = System.Drawing.Color.Black
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblShuzenhi.Appearance = Appearance35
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
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid1
        Me.JalnorexLine20.Location = New System.Drawing.Point(35, 195)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine20.TabIndex = 1244
        Me.JalnorexLine20.TabStop = False
        '
        'lblSongaiHokenryo
        '
        Appearance36.BorderColor = System.Drawing.Color.Black
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblSongaiHokenryo.Appearance = Appearance36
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
        'TaxesAndDuesLabel
        '
        Appearance37.BorderColor = System.Drawing.Color.Black
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.TaxesAndDuesLabel.Appearance = Appearance37
        Me.TaxesAndDuesLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TaxesAndDuesLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.TaxesAndDuesLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxesAndDuesLabel.JustifyFull = True
        Me.TaxesAndDuesLabel.Location = New System.Drawing.Point(44, 167)
        Me.TaxesAndDuesLabel.Name = "lblSozeikoka"
        Me.TaxesAndDuesLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TaxesAndDuesLabel.Size = New System.Drawing.Size(133, 20)
        Me.TaxesAndDuesLabel.TabIndex = 923
        Me.TaxesAndDuesLabel.Text = "租　税　公　課"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid1
        Me.JalnorexLine18.Location = New System.Drawing.Point(35, 38)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine18.TabIndex = 1243
        Me.JalnorexLine18.TabStop = False
        '
        'lblKenrikin
        '
        Appearance38.BorderColor = System.Drawing.Color.Black
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKenrikin.Appearance = Appearance38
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
        Appearance64.BorderColor = System.Drawing.Color.Black
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblKosinryo.Appearance = Appearance64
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
        Appearance63.BorderColor = System.Drawing.Color.Black
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblTintairyo.Appearance = Appearance63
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
        'txtFudosanKazeiName12
        '
        Me.txtFudosanKazeiName12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazeiName12.HighlightText = True
        Me.txtFudosanKazeiName12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFudosanKazeiName12.Location = New System.Drawing.Point(43, 439)
        Me.txtFudosanKazeiName12.MaxLength = 16
        Me.txtFudosanKazeiName12.Name = "txtFudosanKazeiName12"
        Me.txtFudosanKazeiName12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazeiName12.Size = New System.Drawing.Size(134, 21)
        Me.txtFudosanKazeiName12.TabIndex = 31
        Me.txtFudosanKazeiName12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazeiName12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
        Me.JalnorexLine16.Location = New System.Drawing.Point(35, 429)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(150, 40)
        Me.JalnorexLine16.TabIndex = 1241
        Me.JalnorexLine16.TabStop = False
        '
        'lblShunyuKingaku
        '
        Appearance65.BorderColor = System.Drawing.Color.Black
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblShunyuKingaku.Appearance = Appearance65
        Me.lblShunyuKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuKingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku.Location = New System.Drawing.Point(4, -1)
        Me.lblShunyuKingaku.Name = "lblShunyuKingaku"
        Me.lblShunyuKingaku.Size = New System.Drawing.Size(32, 157)
        Me.lblShunyuKingaku.TabIndex = 1195
        Me.lblShunyuKingaku.Text = "収" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'txtFudosanKazeiName3
        '
        Me.txtFudosanKazeiName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazeiName3.HighlightText = True
        Me.txtFudosanKazeiName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFudosanKazeiName3.Location = New System.Drawing.Point(43, 87)
        Me.txtFudosanKazeiName3.MaxLength = 16
        Me.txtFudosanKazeiName3.Name = "txtFudosanKazeiName3"
        Me.txtFudosanKazeiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazeiName3.Size = New System.Drawing.Size(134, 21)
        Me.txtFudosanKazeiName3.TabIndex = 7
        Me.txtFudosanKazeiName3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFudosanKazeiName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
        Me.JalnorexLine14.Location = New System.Drawing.Point(33, 77)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(152, 40)
        Me.JalnorexLine14.TabIndex = 1240
        Me.JalnorexLine14.TabStop = False
        '
        'txtFudosanKazei14C
        '
        Me.txtFudosanKazei14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei14C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudosanKazei14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei14C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei14C.Location = New System.Drawing.Point(545, 517)
        Me.txtFudosanKazei14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei14C.Name = "txtFudosanKazei14C"
        Me.txtFudosanKazei14C.ReadOnly = True
        Me.txtFudosanKazei14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei14C.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei14C.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei14C.TabIndex = 40
        Me.txtFudosanKazei14C.TabStop = False
        Me.txtFudosanKazei14C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtFudosanKazei14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei14C.Value = Nothing
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine133.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine133.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
        Me.JalnorexLine133.Location = New System.Drawing.Point(543, 507)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine133.TabIndex = 1236
        Me.JalnorexLine133.TabStop = False
        '
        'txtFudosanKazei14B
        '
        Me.txtFudosanKazei14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei14B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudosanKazei14B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei14B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei14B.Location = New System.Drawing.Point(382, 517)
        Me.txtFudosanKazei14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei14B.Name = "txtFudosanKazei14B"
        Me.txtFudosanKazei14B.ReadOnly = True
        Me.txtFudosanKazei14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei14B.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei14B.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei14B.TabIndex = 39
        Me.txtFudosanKazei14B.TabStop = False
        Me.txtFudosanKazei14B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtFudosanKazei14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei14B.Value = Nothing
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine134.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine134.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
        Me.JalnorexLine134.Location = New System.Drawing.Point(380, 507)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine134.TabIndex = 1234
        Me.JalnorexLine134.TabStop = False
        '
        'txtFudosanKazei14A
        '
        Me.txtFudosanKazei14A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei14A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudosanKazei14A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei14A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei14A.Location = New System.Drawing.Point(219, 517)
        Me.txtFudosanKazei14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei14A.Name = "txtFudosanKazei14A"
        Me.txtFudosanKazei14A.ReadOnly = True
        Me.txtFudosanKazei14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei14A.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei14A.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei14A.TabIndex = 38
        Me.txtFudosanKazei14A.TabStop = False
        Me.txtFudosanKazei14A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtFudosanKazei14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei14A.Value = Nothing
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine135.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine135.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
        Me.JalnorexLine135.Location = New System.Drawing.Point(217, 507)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine135.TabIndex = 1232
        Me.JalnorexLine135.TabStop = False
        '
        'txtFudosanKazei10C
        '
        Me.txtFudosanKazei10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei10C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudosanKazei10C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei10C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei10C.Location = New System.Drawing.Point(545, 361)
        Me.txtFudosanKazei10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei10C.Name = "txtFudosanKazei10C"
        Me.txtFudosanKazei10C.ReadOnly = True
        Me.txtFudosanKazei10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei10C.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei10C.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10C.TabIndex = 27
        Me.txtFudosanKazei10C.TabStop = False
        Me.txtFudosanKazei10C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtFudosanKazei10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei10C.Value = Nothing
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
        Me.JalnorexLine8.Location = New System.Drawing.Point(543, 351)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine8.TabIndex = 1230
        Me.JalnorexLine8.TabStop = False
        '
        'txtFudosanKazei10B
        '
        Me.txtFudosanKazei10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei10B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudosanKazei10B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei10B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10B.Location = New System.Drawing.Point(382, 361)
        Me.txtFudosanKazei10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei10B.Name = "txtFudosanKazei10B"
        Me.txtFudosanKazei10B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei10B.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei10B.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10B.TabIndex = 26
        Me.txtFudosanKazei10B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtFudosanKazei10B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei10B.Value = Nothing
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
        Me.JalnorexLine9.Location = New System.Drawing.Point(380, 351)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine9.TabIndex = 1229
        Me.JalnorexLine9.TabStop = False
        '
        'txtFudosanKazei10A
        '
        Me.txtFudosanKazei10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei10A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudosanKazei10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei10A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFudosanKazei10A.Location = New System.Drawing.Point(219, 361)
        Me.txtFudosanKazei10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei10A.Name = "txtFudosanKazei10A"
        Me.txtFudosanKazei10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudosanKazei10A.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei10A.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei10A.TabIndex = 25
        Me.txtFudosanKazei10A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtFudosanKazei10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei10A.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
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
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change8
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
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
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
        Me.JalnorexLine100.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change8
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
        Me.JalnorexLine101.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Change16
        Me.JalnorexLine101.Location = New System.Drawing.Point(543, 273)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(164, 40)
        Me.JalnorexLine101.TabIndex = 1222
        Me.JalnorexLine101.TabStop = False
        '
        'txtFudosanKazei8B
        '
        Me.txtFudosanKazei8B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei8B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudosanKazei8B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei8B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei8B.Location = New System.Drawing.Point(382, 283)
        Me.txtFudosanKazei8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei8B.Name = "txtFudosanKazei8B"
    End Sub

End Class
