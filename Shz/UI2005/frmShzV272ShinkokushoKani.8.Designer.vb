Partial Class frmShzV272ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'chkNobebaraiKijunYuko
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.FontData.SizeInPoints = 11.0!
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunYuko.Appearance = Appearance27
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
        Appearance80.BorderColor = System.Drawing.Color.Black
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun2.Appearance = Appearance80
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
        Appearance79.BorderColor = System.Drawing.Color.Black
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun2.Appearance = Appearance79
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
        Appearance31.BorderColor = System.Drawing.Color.Black
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblTokureitekiyo1.Appearance = Appearance31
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
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NotCalcTall
        Me.JalnorexLine48.Location = New System.Drawing.Point(259, 297)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine48.TabIndex = 1333
        Me.JalnorexLine48.TabStop = False
        '
        'lblBango36
        '
        Appearance100.BorderColor = System.Drawing.Color.Black
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblBango36.Appearance = Appearance100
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
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NotCalcTall
        Me.JalnorexLine47.Location = New System.Drawing.Point(259, 297)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine47.TabIndex = 1331
        Me.JalnorexLine47.TabStop = False
        '
        'lblKazeiUriage6Kingaku
        '
        Appearance30.BorderColor = System.Drawing.Color.Black
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage6Kingaku.Appearance = Appearance30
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
        Me.txtKazeiUriage5Rate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage5Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage5Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage5Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage5Rate.Location = New System.Drawing.Point(277, 275)
        Me.txtKazeiUriage5Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage5Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Rate.Name = "txtKazeiUriage5Rate"
        Me.txtKazeiUriage5Rate.ReadOnly = True
        Me.txtKazeiUriage5Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtKazeiUriage5Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage5Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Rate.TabIndex = 20
        Me.txtKazeiUriage5Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage5Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriage5Rate.Value = Nothing
        '
        'lblBango35
        '
        Appearance67.BorderColor = System.Drawing.Color.Black
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblBango35.Appearance = Appearance67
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
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NotCalcTall
        Me.JalnorexLine46.Location = New System.Drawing.Point(259, 273)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine46.TabIndex = 1325
        Me.JalnorexLine46.TabStop = False
        '
        'lblKazeiUriage5Kingaku
        '
        Appearance68.BorderColor = System.Drawing.Color.Black
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage5Kingaku.Appearance = Appearance68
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
        Me.txtKazeiUriage4Rate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage4Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage4Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage4Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage4Rate.Location = New System.Drawing.Point(277, 251)
        Me.txtKazeiUriage4Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage4Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage4Rate.Name = "txtKazeiUriage4Rate"
        Me.txtKazeiUriage4Rate.ReadOnly = True
        Me.txtKazeiUriage4Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtKazeiUriage4Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage4Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Rate.TabIndex = 19
        Me.txtKazeiUriage4Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage4Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriage4Rate.Value = Nothing
        '
        'lblBango34
        '
        Appearance58.BorderColor = System.Drawing.Color.Black
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblBango34.Appearance = Appearance58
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
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NotCalcTall
        Me.JalnorexLine45.Location = New System.Drawing.Point(259, 249)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine45.TabIndex = 1319
        Me.JalnorexLine45.TabStop = False
        '
        'lblKazeiUriage4Kingaku
        '
        Appearance70.BorderColor = System.Drawing.Color.Black
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage4Kingaku.Appearance = Appearance70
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
        Me.txtKazeiUriage3Rate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage3Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage3Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage3Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage3Rate.Location = New System.Drawing.Point(277, 227)
        Me.txtKazeiUriage3Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage3Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage3Rate.Name = "txtKazeiUriage3Rate"
        Me.txtKazeiUriage3Rate.ReadOnly = True
        Me.txtKazeiUriage3Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtKazeiUriage3Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage3Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Rate.TabIndex = 18
        Me.txtKazeiUriage3Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage3Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriage3Rate.Value = Nothing
        '
        'lblBango33
        '
        Appearance26.BorderColor = System.Drawing.Color.Black
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblBango33.Appearance = Appearance26
        Me.lblBango33.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango33.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango33.Location = New System.Drawing.Point(349, 225)
        Me.lblBango33.Name = "lblBango33"
        Me.lblBango33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango33.Size = New System.Drawing.Size(25, 25)
        Me.lblBango33.TabIndex = 1314
        Me.lblBango33.Text = "38"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NotCalcTall
        Me.JalnorexLine29.Location = New System.Drawing.Point(259, 225)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine29.TabIndex = 1313
        Me.JalnorexLine29.TabStop = False
        '
        'lblKazeiUriage3Kingaku
        '
        Appearance28.BorderColor = System.Drawing.Color.Black
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage3Kingaku.Appearance = Appearance28
        Me.lblKazeiUriage3Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage3Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage3Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage3Kingaku.Location = New System.Drawing.Point(51, 225)
        Me.lblKazeiUriage3Kingaku.Name = "lblKazeiUriage3Kingaku"
        Me.lblKazeiUriage3Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage3Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage3Kingaku.TabIndex = 1310
        Me.lblKazeiUriage3Kingaku.Text = "第3種"
        '
        'txtKazeiUriage2Rate
        '
        Me.txtKazeiUriage2Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage2Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage2Rate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage2Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage2Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage2Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage2Rate.Location = New System.Drawing.Point(277, 203)
        Me.txtKazeiUriage2Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage2Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage2Rate.Name = "txtKazeiUriage2Rate"
        Me.txtKazeiUriage2Rate.ReadOnly = True
        Me.txtKazeiUriage2Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtKazeiUriage2Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage2Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Rate.TabIndex = 17
        Me.txtKazeiUriage2Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage2Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriage2Rate.Value = Nothing
        '
        'lblBango32
        '
        Appearance69.BorderColor = System.Drawing.Color.Black
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblBango32.Appearance = Appearance69
        Me.lblBango32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango32.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango32.Location = New System.Drawing.Point(349, 201)
        Me.lblBango32.Name = "lblBango32"
        Me.lblBango32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango32.Size = New System.Drawing.Size(25, 25)
        Me.lblBango32.TabIndex = 1308
        Me.lblBango32.Text = "37"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NotCalcTall
        Me.JalnorexLine28.Location = New System.Drawing.Point(259, 201)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine28.TabIndex = 1307
        Me.JalnorexLine28.TabStop = False
        '
        'lblKazeiUriage2Kingaku
        '
        Appearance66.BorderColor = System.Drawing.Color.Black
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage2Kingaku.Appearance = Appearance66
        Me.lblKazeiUriage2Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage2Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage2Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage2Kingaku.Location = New System.Drawing.Point(51, 201)
        Me.lblKazeiUriage2Kingaku.Name = "lblKazeiUriage2Kingaku"
        Me.lblKazeiUriage2Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage2Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage2Kingaku.TabIndex = 1304
        Me.lblKazeiUriage2Kingaku.Text = "第2種"
        '
        'txtKazeiUriage1Rate
        '
        Me.txtKazeiUriage1Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage1Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage1Rate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage1Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage1Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage1Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage1Rate.Location = New System.Drawing.Point(277, 179)
        Me.txtKazeiUriage1Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage1Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage1Rate.Name = "txtKazeiUriage1Rate"
        Me.txtKazeiUriage1Rate.ReadOnly = True
        Me.txtKazeiUriage1Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.Recalc, GrapeCity.Win.Input.KeyActions.EnterNext, GrapeCity.Win.Input.KeyActions.EnterPrevious})
        Me.txtKazeiUriage1Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage1Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Rate.TabIndex = 16
        Me.txtKazeiUriage1Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage1Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriage1Rate.Value = Nothing
        '
        'lblBango31
        '
        Appearance25.BorderColor = System.Drawing.Color.Black
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblBango31.Appearance = Appearance25
        Me.lblBango31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango31.Location = New System.Drawing.Point(349, 177)
        Me.lblBango31.Name = "lblBango31"
        Me.lblBango31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango31.Size = New System.Drawing.Size(25, 25)
        Me.lblBango31.TabIndex = 1302
        Me.lblBango31.Text = "36"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NotCalcTall
        Me.JalnorexLine27.Location = New System.Drawing.Point(259, 177)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine27.TabIndex = 1301
        Me.JalnorexLine27.TabStop = False
        '
        'lblKazeiUriage1Kingaku
        '
        Appearance29.BorderColor = System.Drawing.Color.Black
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage1Kingaku.Appearance = Appearance29
        Me.lblKazeiUriage1Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage1Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage1Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage1Kingaku.Location = New System.Drawing.Point(51, 177)
        Me.lblKazeiUriage1Kingaku.Name = "lblKazeiUriage1Kingaku"
        Me.lblKazeiUriage1Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage1Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage1Kingaku.TabIndex = 1298
        Me.lblKazeiUriage1Kingaku.Text = "第1種"
        '
        'lblUriageWariai
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Bottom"
        Me.lblUriageWariai.Appearance = Appearance81
        Me.lblUriageWariai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUriageWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageWariai.JustifyFull = True
        Me.lblUriageWariai.Location = New System.Drawing.Point(266, 155)
        Me.lblUriageWariai.Name = "lblUriageWariai"
        Me.lblUriageWariai.Size = New System.Drawing.Size(64, 16)
        Me.lblUriageWariai.TabIndex = 1297
        Me.lblUriageWariai.Text = "売上割合"
        '
        'lblBangoSpace1
        '
        Appearance82.BorderColor = System.Drawing.Color.Black
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblBangoSpace1.Appearance = Appearance82
        Me.lblBangoSpace1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBangoSpace1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBangoSpace1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBangoSpace1.Location = New System.Drawing.Point(349, 148)
        Me.lblBangoSpace1.Name = "lblBangoSpace1"
        Me.lblBangoSpace1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBangoSpace1.Size = New System.Drawing.Size(25, 30)
        Me.lblBangoSpace1.TabIndex = 1296
        '
        'lblTani
        '
        Appearance83.BorderColor = System.Drawing.Color.Black
        Appearance83.TextHAlignAsString = "Right"
        Appearance83.TextVAlignAsString = "Bottom"
        Me.lblTani.Appearance = Appearance83
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(259, 148)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTani.Size = New System.Drawing.Size(91, 30)
        Me.lblTani.TabIndex = 1295
        Me.lblTani.Text = "％"

    End Sub
End Class
