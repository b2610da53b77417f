Partial Class frmShz10PerShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine46.Location = New System.Drawing.Point(259, 273)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine46.TabIndex = 1325
        Me.JalnorexLine46.TabStop = False
        '
        'lblKazeiUriage5Kingaku
        '
        Appearance133.BorderColor = System.Drawing.Color.Black
        Appearance133.TextHAlignAsString = "Center"
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage5Kingaku.Appearance = Appearance133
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
        Me.txtKazeiUriage4Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage4Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage4Rate.Location = New System.Drawing.Point(277, 251)
        Me.txtKazeiUriage4Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage4Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage4Rate.Name = "txtKazeiUriage4Rate"
        Me.txtKazeiUriage4Rate.ReadOnly = True
        Me.txtKazeiUriage4Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage4Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage4Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Rate.TabIndex = 19
        Me.txtKazeiUriage4Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage4Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage4Rate.Value = Nothing
        '
        'lblBango34
        '
        Appearance134.BorderColor = System.Drawing.Color.Black
        Appearance134.TextHAlignAsString = "Center"
        Appearance134.TextVAlignAsString = "Middle"
        Me.lblBango34.Appearance = Appearance134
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
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine45.Location = New System.Drawing.Point(259, 249)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine45.TabIndex = 1319
        Me.JalnorexLine45.TabStop = False
        '
        'lblKazeiUriage4Kingaku
        '
        Appearance135.BorderColor = System.Drawing.Color.Black
        Appearance135.TextHAlignAsString = "Center"
        Appearance135.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage4Kingaku.Appearance = Appearance135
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
        Me.txtKazeiUriage3Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage3Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage3Rate.Location = New System.Drawing.Point(277, 227)
        Me.txtKazeiUriage3Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage3Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage3Rate.Name = "txtKazeiUriage3Rate"
        Me.txtKazeiUriage3Rate.ReadOnly = True
        Me.txtKazeiUriage3Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage3Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage3Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Rate.TabIndex = 18
        Me.txtKazeiUriage3Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage3Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage3Rate.Value = Nothing
        '
        'lblBango33
        '
        Appearance136.BorderColor = System.Drawing.Color.Black
        Appearance136.TextHAlignAsString = "Center"
        Appearance136.TextVAlignAsString = "Middle"
        Me.lblBango33.Appearance = Appearance136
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
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine29.Location = New System.Drawing.Point(259, 225)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine29.TabIndex = 1313
        Me.JalnorexLine29.TabStop = False
        '
        'lblKazeiUriage3Kingaku
        '
        Appearance137.BorderColor = System.Drawing.Color.Black
        Appearance137.TextHAlignAsString = "Center"
        Appearance137.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage3Kingaku.Appearance = Appearance137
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
        Me.txtKazeiUriage2Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage2Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage2Rate.Location = New System.Drawing.Point(277, 203)
        Me.txtKazeiUriage2Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage2Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage2Rate.Name = "txtKazeiUriage2Rate"
        Me.txtKazeiUriage2Rate.ReadOnly = True
        Me.txtKazeiUriage2Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage2Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage2Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Rate.TabIndex = 17
        Me.txtKazeiUriage2Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage2Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage2Rate.Value = Nothing
        '
        'lblBango32
        '
        Appearance138.BorderColor = System.Drawing.Color.Black
        Appearance138.TextHAlignAsString = "Center"
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblBango32.Appearance = Appearance138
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
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine28.Location = New System.Drawing.Point(259, 201)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine28.TabIndex = 1307
        Me.JalnorexLine28.TabStop = False
        '
        'lblKazeiUriage2Kingaku
        '
        Appearance139.BorderColor = System.Drawing.Color.Black
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage2Kingaku.Appearance = Appearance139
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
        Me.txtKazeiUriage1Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage1Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage1Rate.Location = New System.Drawing.Point(277, 179)
        Me.txtKazeiUriage1Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage1Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage1Rate.Name = "txtKazeiUriage1Rate"
        Me.txtKazeiUriage1Rate.ReadOnly = True
        Me.txtKazeiUriage1Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage1Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage1Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Rate.TabIndex = 16
        Me.txtKazeiUriage1Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage1Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage1Rate.Value = Nothing
        '
        'lblBango31
        '
        Appearance140.BorderColor = System.Drawing.Color.Black
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblBango31.Appearance = Appearance140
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
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine27.Location = New System.Drawing.Point(259, 177)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine27.TabIndex = 1301
        Me.JalnorexLine27.TabStop = False
        '
        'lblKazeiUriage1Kingaku
        '
        Appearance141.BorderColor = System.Drawing.Color.Black
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage1Kingaku.Appearance = Appearance141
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
        Appearance142.TextHAlignAsString = "Center"
        Appearance142.TextVAlignAsString = "Bottom"
        Me.lblUriageWariai.Appearance = Appearance142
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
        Appearance143.BorderColor = System.Drawing.Color.Black
        Appearance143.TextHAlignAsString = "Center"
        Appearance143.TextVAlignAsString = "Middle"
        Me.lblBangoSpace1.Appearance = Appearance143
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
        Appearance144.BorderColor = System.Drawing.Color.Black
        Appearance144.TextHAlignAsString = "Right"
        Appearance144.TextVAlignAsString = "Bottom"
        Me.lblTani.Appearance = Appearance144
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(259, 148)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTani.Size = New System.Drawing.Size(91, 30)
        Me.lblTani.TabIndex = 1295
        Me.lblTani.Text = "％"
        '
        'lblKazeiUriagedaka
        '
        Appearance145.BorderColor = System.Drawing.Color.Black
        Appearance145.TextHAlignAsString = "Center"
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblKazeiUriagedaka.Appearance = Appearance145
        Me.lblKazeiUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriagedaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriagedaka.JustifyPaddingLeft = 10
        Me.lblKazeiUriagedaka.JustifyPaddingRight = 10
        Me.lblKazeiUriagedaka.Location = New System.Drawing.Point(96, 148)
        Me.lblKazeiUriagedaka.Name = "lblKazeiUriagedaka"
        Me.lblKazeiUriagedaka.Size = New System.Drawing.Size(164, 31)
        Me.lblKazeiUriagedaka.TabIndex = 1294
        Me.lblKazeiUriagedaka.Text = "課　税　売　上　高 　(免税売上高を除く)"
        '
        'lblKbn
        '
        Appearance146.BorderColor = System.Drawing.Color.Black
        Appearance146.TextHAlignAsString = "Center"
        Appearance146.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance146
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.Location = New System.Drawing.Point(51, 148)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKbn.Size = New System.Drawing.Size(46, 30)
        Me.lblKbn.TabIndex = 1293
        Me.lblKbn.Text = "区分"
        '
        'lblJigyoKbn
        '
        Appearance147.BorderColor = System.Drawing.Color.Black
        Appearance147.TextHAlignAsString = "Center"
        Appearance147.TextVAlignAsString = "Middle"
        Me.lblJigyoKbn.Appearance = Appearance147
        Me.lblJigyoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKbn.Location = New System.Drawing.Point(30, 148)
        Me.lblJigyoKbn.Name = "lblJigyoKbn"
        Me.lblJigyoKbn.Size = New System.Drawing.Size(22, 174)
        Me.lblJigyoKbn.TabIndex = 1292
        Me.lblJigyoKbn.Text = "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "区" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomLeft
        Me.JalnorexLine26.Location = New System.Drawing.Point(207, 560)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(143, 32)
        Me.JalnorexLine26.TabIndex = 1282
        Me.JalnorexLine26.TabStop = False
        '
        'lblKozaBango
        '
        Appearance148.BorderColor = System.Drawing.Color.Black
        Appearance148.TextHAlignAsString = "Center"
        Appearance148.TextVAlignAsString = "Middle"
        Me.lblKozaBango.Appearance = Appearance148
        Me.lblKozaBango.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaBango.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaBango.JustifyPaddingLeft = 5
        Me.lblKozaBango.JustifyPaddingRight = 5
        Me.lblKozaBango.Location = New System.Drawing.Point(146, 560)
        Me.lblKozaBango.Name = "lblKozaBango"
        Me.lblKozaBango.Size = New System.Drawing.Size(62, 32)
        Me.lblKozaBango.TabIndex = 1281
        Me.lblKozaBango.Text = "口座番号"
        '
        'lblSankoJiko
        '
        Appearance149.BorderColor = System.Drawing.Color.Black
        Appearance149.TextHAlignAsString = "Center"
        Appearance149.TextVAlignAsString = "Middle"
        Me.lblSankoJiko.Appearance = Appearance149
        Me.lblSankoJiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSankoJiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSankoJiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSankoJiko.Location = New System.Drawing.Point(5, 119)
        Me.lblSankoJiko.Name = "lblSankoJiko"
        Me.lblSankoJiko.Size = New System.Drawing.Size(26, 232)
        Me.lblSankoJiko.TabIndex = 1228
        Me.lblSankoJiko.Text = "参" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblGenkinShugi2
        '
        Appearance150.BorderColor = System.Drawing.Color.Black
        Appearance150.TextHAlignAsString = "Center"
        Appearance150.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi2.Appearance = Appearance150
        Me.lblGenkinShugi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi2.Location = New System.Drawing.Point(216, 90)
        Me.lblGenkinShugi2.Name = "lblGenkinShugi2"
        Me.lblGenkinShugi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGenkinShugi2.Size = New System.Drawing.Size(134, 30)
        Me.lblGenkinShugi2.TabIndex = 1226
        '
        'lblFukijiko
        '
        Appearance151.BorderColor = System.Drawing.Color.Black
        Appearance151.TextHAlignAsString = "Center"
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblFukijiko.Appearance = Appearance151
        Me.lblFukijiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukijiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFukijiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukijiko.Location = New System.Drawing.Point(5, 3)
        Me.lblFukijiko.Name = "lblFukijiko"
        Me.lblFukijiko.Size = New System.Drawing.Size(26, 117)
        Me.lblFukijiko.TabIndex = 1219
        Me.lblFukijiko.Text = "付" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblBango30
        '
        Appearance152.BorderColor = System.Drawing.Color.Black
        Appearance152.TextHAlignAsString = "Center"
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblBango30.Appearance = Appearance152
        Me.lblBango30.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango30.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango30.Location = New System.Drawing.Point(349, 119)
        Me.lblBango30.Name = "lblBango30"
        Me.lblBango30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango30.Size = New System.Drawing.Size(25, 30)
        Me.lblBango30.TabIndex = 10
        Me.lblBango30.Text = "35"
        '
        'lblBango29
        '
        Appearance153.BorderColor = System.Drawing.Color.Black
        Appearance153.TextHAlignAsString = "Center"
        Appearance153.TextVAlignAsString = "Middle"
        Me.lblBango29.Appearance = Appearance153
        Me.lblBango29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango29.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango29.Location = New System.Drawing.Point(349, 90)
        Me.lblBango29.Name = "lblBango29"
        Me.lblBango29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango29.Size = New System.Drawing.Size(25, 30)
        Me.lblBango29.TabIndex = 1213
        Me.lblBango29.Text = "34"
        '
        'lblGenkinShugi1
        '
        Appearance154.BorderColor = System.Drawing.Color.Black
        Appearance154.TextHAlignAsString = "Center"
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi1.Appearance = Appearance154
        Me.lblGenkinShugi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi1.JustifyFull = True
        Me.lblGenkinShugi1.JustifyPaddingLeft = 10
        Me.lblGenkinShugi1.JustifyPaddingRight = 10
        Me.lblGenkinShugi1.Location = New System.Drawing.Point(30, 90)
        Me.lblGenkinShugi1.Name = "lblGenkinShugi1"
        Me.lblGenkinShugi1.Size = New System.Drawing.Size(187, 30)
        Me.lblGenkinShugi1.TabIndex = 1210
        Me.lblGenkinShugi1.Text = "現金主義会計の適用"

    End Sub
End Class
