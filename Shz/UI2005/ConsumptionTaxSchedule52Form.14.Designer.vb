Partial Public Class frmShz6ShuFuhyo52
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo5_2Kingaku15D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku15D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku15D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku15D.TabIndex = 70
        Me.txtFhyo5_2Kingaku15D.TabStop = False
        Me.txtFhyo5_2Kingaku15D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku15D.Value = Nothing
        '
        'txtFhyo5_2Kingaku14D
        '
        Me.txtFhyo5_2Kingaku14D.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(220, Byte), Integer), Byte), CType(CType(CType(210, Byte), Integer), Byte), CType(CType(CType(255, Byte), Integer), Byte))
        Me.txtFhyo5_2Kingaku14D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku14D.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtFhyo5_2Kingaku14D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(CType(220, Byte), Integer), Byte), CType(CType(CType(210, Byte), Integer), Byte), CType(CType(CType(255, Byte), Integer), Byte))
        Me.txtFhyo5_2Kingaku14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku14D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku14D.Location = New System.Drawing.Point(664, 91)
        Me.txtFhyo5_2Kingaku14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku14D.Name = "txtFhyo5_2Kingaku14D"
        Me.txtFhyo5_2Kingaku14D.ReadOnly = True
        Me.txtFhyo5_2Kingaku14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku14D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku14D.TabIndex = 66
        Me.txtFhyo5_2Kingaku14D.TabStop = False
        Me.txtFhyo5_2Kingaku14D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku14D.Value = Nothing
        '
        'txtFhyo5_2Kingaku13D
        '
        Me.txtFhyo5_2Kingaku13D.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(220, Byte), Integer), Byte), CType(CType(CType(210, Byte), Integer), Byte), CType(CType(CType(255, Byte), Integer), Byte))
        Me.txtFhyo5_2Kingaku13D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku13D.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtFhyo5_2Kingaku13D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(CType(220, Byte), Integer), Byte), CType(CType(CType(210, Byte), Integer), Byte), CType(CType(CType(255, Byte), Integer), Byte))
        Me.txtFhyo5_2Kingaku13D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13D.Location = New System.Drawing.Point(664, 57)
        Me.txtFhyo5_2Kingaku13D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13D.Name = "txtFhyo5_2Kingaku13D"
        Me.txtFhyo5_2Kingaku13D.ReadOnly = True
        Me.txtFhyo5_2Kingaku13D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku13D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13D.TabIndex = 62
        Me.txtFhyo5_2Kingaku13D.TabStop = False
        Me.txtFhyo5_2Kingaku13D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13D.Value = Nothing
        '
        'lblKomokuBango16
        '
        Appearance181.TextHAlignAsString = "Center"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblKomokuBango16.Appearance = Appearance181
        Me.lblKomokuBango16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblKomokuBango16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango16.Location = New System.Drawing.Point(158, 166)
        Me.lblKomokuBango16.Name = "lblKomokuBango16"
        Me.lblKomokuBango16.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango16.TabIndex = 31
        Me.lblKomokuBango16.Text = "⑯"
        '
        'lblKomokuBango15
        '
        Appearance182.TextHAlignAsString = "Center"
        Appearance182.TextVAlignAsString = "Middle"
        Me.lblKomokuBango15.Appearance = Appearance182
        Me.lblKomokuBango15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblKomokuBango15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango15.Location = New System.Drawing.Point(158, 125)
        Me.lblKomokuBango15.Name = "lblKomokuBango15"
        Me.lblKomokuBango15.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango15.TabIndex = 24
        Me.lblKomokuBango15.Text = "⑮"
        '
        'lblFhyo5_2Kingaku15x2
        '
        Appearance183.TextHAlignAsString = "Center"
        Appearance183.TextVAlignAsString = "Top"
        Me.lblFhyo5_2Kingaku15x2.Appearance = Appearance183
        Me.lblFhyo5_2Kingaku15x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblFhyo5_2Kingaku15x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku15x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku15x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku15x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku15x2.Location = New System.Drawing.Point(25, 145)
        Me.lblFhyo5_2Kingaku15x2.Name = "lblFhyo5_2Kingaku15x2"
        Me.lblFhyo5_2Kingaku15x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku15x2.TabIndex = 23
        Me.lblFhyo5_2Kingaku15x2.Text = "（小売業）"
        '
        'lblFhyo5_2Kingaku15x1
        '
        Appearance184.TextHAlignAsString = "Center"
        Appearance184.TextVAlignAsString = "Bottom"
        Me.lblFhyo5_2Kingaku15x1.Appearance = Appearance184
        Me.lblFhyo5_2Kingaku15x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblFhyo5_2Kingaku15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku15x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku15x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku15x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku15x1.Location = New System.Drawing.Point(25, 125)
        Me.lblFhyo5_2Kingaku15x1.Name = "lblFhyo5_2Kingaku15x1"
        Me.lblFhyo5_2Kingaku15x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku15x1.TabIndex = 22
        Me.lblFhyo5_2Kingaku15x1.Text = "第二種事業"
        '
        'lblKomokuBango14
        '
        Appearance185.TextHAlignAsString = "Center"
        Appearance185.TextVAlignAsString = "Middle"
        Me.lblKomokuBango14.Appearance = Appearance185
        Me.lblKomokuBango14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblKomokuBango14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango14.Location = New System.Drawing.Point(158, 84)
        Me.lblKomokuBango14.Name = "lblKomokuBango14"
        Me.lblKomokuBango14.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango14.TabIndex = 17
        Me.lblKomokuBango14.Text = "⑭"
        '
        'lblFhyo5_2Kingaku14x1
        '
        Appearance186.TextHAlignAsString = "Center"
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku14x1.Appearance = Appearance186
        Me.lblFhyo5_2Kingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblFhyo5_2Kingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku14x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku14x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku14x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku14x1.Location = New System.Drawing.Point(25, 85)
        Me.lblFhyo5_2Kingaku14x1.Name = "lblFhyo5_2Kingaku14x1"
        Me.lblFhyo5_2Kingaku14x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku14x1.TabIndex = 15
        Me.lblFhyo5_2Kingaku14x1.Text = "第一種事業"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine44.Location = New System.Drawing.Point(24, 165)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine44.TabIndex = 68
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine45.Location = New System.Drawing.Point(24, 124)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine45.TabIndex = 67
        Me.JalnorexLine45.TabStop = False
        '
        'lblFhyo5_2Kingaku13
        '
        Appearance187.TextHAlignAsString = "Center"
        Appearance187.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku13.Appearance = Appearance187
        Me.lblFhyo5_2Kingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblFhyo5_2Kingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku13.JustifyFull = True
        Me.lblFhyo5_2Kingaku13.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku13.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku13.Location = New System.Drawing.Point(2, 43)
        Me.lblFhyo5_2Kingaku13.Name = "lblFhyo5_2Kingaku13"
        Me.lblFhyo5_2Kingaku13.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo5_2Kingaku13.TabIndex = 9
        Me.lblFhyo5_2Kingaku13.Text = "事業区分別の合計額"
        '
        'lblKomokuBango13
        '
        Appearance188.TextHAlignAsString = "Center"
        Appearance188.TextVAlignAsString = "Middle"
        Me.lblKomokuBango13.Appearance = Appearance188
        Me.lblKomokuBango13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblKomokuBango13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango13.Location = New System.Drawing.Point(158, 43)
        Me.lblKomokuBango13.Name = "lblKomokuBango13"
        Me.lblKomokuBango13.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango13.TabIndex = 10
        Me.lblKomokuBango13.Text = "⑬"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine46.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 287)
        Me.JalnorexLine46.TabIndex = 65
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine47.Location = New System.Drawing.Point(24, 83)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine47.TabIndex = 63
        Me.JalnorexLine47.TabStop = False
        '
        'lblInput3Sub2KbnD2
        '
        Appearance189.TextHAlignAsString = "Center"
        Appearance189.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2KbnD2.Appearance = Appearance189
        Me.lblInput3Sub2KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblInput3Sub2KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnD2.Location = New System.Drawing.Point(662, 22)
        Me.lblInput3Sub2KbnD2.Name = "lblInput3Sub2KbnD2"
        Me.lblInput3Sub2KbnD2.Size = New System.Drawing.Size(159, 20)
        Me.lblInput3Sub2KbnD2.TabIndex = 8
        Me.lblInput3Sub2KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub2KbnD1
        '
        Appearance190.TextHAlignAsString = "Center"
        Appearance190.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub2KbnD1.Appearance = Appearance190
        Me.lblInput3Sub2KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblInput3Sub2KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnD1.Location = New System.Drawing.Point(662, 2)
        Me.lblInput3Sub2KbnD1.Name = "lblInput3Sub2KbnD1"
        Me.lblInput3Sub2KbnD1.Size = New System.Drawing.Size(159, 20)
        Me.lblInput3Sub2KbnD1.TabIndex = 7
        Me.lblInput3Sub2KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub2KbnC2
        '
        Appearance191.TextHAlignAsString = "Center"
        Appearance191.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2KbnC2.Appearance = Appearance191
        Me.lblInput3Sub2KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblInput3Sub2KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnC2.Location = New System.Drawing.Point(501, 22)
        Me.lblInput3Sub2KbnC2.Name = "lblInput3Sub2KbnC2"
        Me.lblInput3Sub2KbnC2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnC2.TabIndex = 6
        Me.lblInput3Sub2KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub2KbnC1
        '
        Appearance192.TextHAlignAsString = "Center"
        Appearance192.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub2KbnC1.Appearance = Appearance192
        Me.lblInput3Sub2KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblInput3Sub2KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnC1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput3Sub2KbnC1.Name = "lblInput3Sub2KbnC1"
        Me.lblInput3Sub2KbnC1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnC1.TabIndex = 5
        Me.lblInput3Sub2KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub2KbnB2
        '
        Appearance193.TextHAlignAsString = "Center"
        Appearance193.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2KbnB2.Appearance = Appearance193
        Me.lblInput3Sub2KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblInput3Sub2KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnB2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput3Sub2KbnB2.Name = "lblInput3Sub2KbnB2"
        Me.lblInput3Sub2KbnB2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnB2.TabIndex = 4
        Me.lblInput3Sub2KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub2KbnB1
        '
        Appearance194.TextHAlignAsString = "Center"
        Appearance194.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub2KbnB1.Appearance = Appearance194
        Me.lblInput3Sub2KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblInput3Sub2KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnB1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput3Sub2KbnB1.Name = "lblInput3Sub2KbnB1"
        Me.lblInput3Sub2KbnB1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnB1.TabIndex = 3
        Me.lblInput3Sub2KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub2KbnA2
        '
        Appearance195.TextHAlignAsString = "Center"
        Appearance195.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2KbnA2.Appearance = Appearance195
        Me.lblInput3Sub2KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblInput3Sub2KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput3Sub2KbnA2.Name = "lblInput3Sub2KbnA2"
        Me.lblInput3Sub2KbnA2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnA2.TabIndex = 2
        Me.lblInput3Sub2KbnA2.Text = "Ａ"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine48.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine48.TabIndex = 7
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine49.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine49.TabIndex = 54
        Me.JalnorexLine49.TabStop = False
        '
        'lblInput3Sub2KbnA1
        '
        Appearance196.TextHAlignAsString = "Center"
        Appearance196.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub2KbnA1.Appearance = Appearance196
        Me.lblInput3Sub2KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblInput3Sub2KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput3Sub2KbnA1.Name = "lblInput3Sub2KbnA1"
        Me.lblInput3Sub2KbnA1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnA1.TabIndex = 1
        Me.lblInput3Sub2KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine50.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine50.TabIndex = 53
        Me.JalnorexLine50.TabStop = False
        '
        'lblInput3Sub2Komoku
        '
        Appearance197.TextHAlignAsString = "Center"
        Appearance197.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2Komoku.Appearance = Appearance197
        Me.lblInput3Sub2Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblInput3Sub2Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2Komoku.JustifyFull = True
        Me.lblInput3Sub2Komoku.JustifyPaddingLeft = 20
        Me.lblInput3Sub2Komoku.JustifyPaddingRight = 20
        Me.lblInput3Sub2Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub2Komoku.Name = "lblInput3Sub2Komoku"
        Me.lblInput3Sub2Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput3Sub2Komoku.TabIndex = 0
        Me.lblInput3Sub2Komoku.Text = "項目"
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine51.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 330)
        Me.JalnorexLine51.TabIndex = 51
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine52.TabIndex = 52
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(2, 327)
        Me.JalnorexLine53.TabIndex = 2
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine54.LineWidth = 2
        Me.JalnorexLine54.Location = New System.Drawing.Point(2, 329)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine54.TabIndex = 50
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine55.LineWidth = 2
        Me.JalnorexLine55.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine55.TabIndex = 1
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.JalnorexLine56.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(2, 331)
        Me.JalnorexLine56.TabIndex = 0
        Me.JalnorexLine56.TabStop = False
        '
        'lblFhyo5_2Kingaku14x2
        '
        Appearance198.TextHAlignAsString = "Center"
        Appearance198.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku14x2.Appearance = Appearance198
        Me.lblFhyo5_2Kingaku14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.lblFhyo5_2Kingaku14x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku14x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku14x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku14x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku14x2.Location = New System.Drawing.Point(25, 104)
        Me.lblFhyo5_2Kingaku14x2.Name = "lblFhyo5_2Kingaku14x2"
        Me.lblFhyo5_2Kingaku14x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku14x2.TabIndex = 16
        Me.lblFhyo5_2Kingaku14x2.Text = "（卸売業）"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine57.Location = New System.Drawing.Point(24, 84)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 245)
        Me.JalnorexLine57.TabIndex = 65
        Me.JalnorexLine57.TabStop = False
        '
        'txtFhyo5_2Kingaku13B
        '
        Me.txtFhyo5_2Kingaku13B.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(220, Byte), Integer), Byte), CType(CType(CType(210, Byte), Integer), Byte), CType(CType(CType(255, Byte), Integer), Byte))
        Me.txtFhyo5_2Kingaku13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku13B.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtFhyo5_2Kingaku13B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(CType(220, Byte), Integer), Byte), CType(CType(CType(210, Byte), Integer), Byte), CType(CType(CType(255, Byte), Integer), Byte))
        Me.txtFhyo5_2Kingaku13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13B.Location = New System.Drawing.Point(342, 57)
        Me.txtFhyo5_2Kingaku13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13B.Name = "txtFhyo5_2Kingaku13B"
        Me.txtFhyo5_2Kingaku13B.ReadOnly = True
        Me.txtFhyo5_2Kingaku13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku13B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13B.TabIndex = 60
        Me.txtFhyo5_2Kingaku13B.TabStop = False
        Me.txtFhyo5_2Kingaku13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13B.Value = Nothing
        '
        'txtFhyo5_2Kingaku13C
        '
        Me.txtFhyo5_2Kingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(220, Byte), Integer), Byte), CType(CType(CType(210, Byte), Integer), Byte), CType(CType(CType(255, Byte), Integer), Byte))
        Me.txtFhyo5_2Kingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtFhyo5_2Kingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(CType(220, Byte), Integer), Byte), CType(CType(CType(210, Byte), Integer), Byte), CType(CType(CType(255, Byte), Integer), Byte))
        Me.txtFhyo5_2Kingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku13C.Location = New System.Drawing.Point(503, 57)
        Me.txtFhyo5_2Kingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku13C.Name = "txtFhyo5_2Kingaku13C"
        Me.txtFhyo5_2Kingaku13C.ReadOnly = True
        Me.txtFhyo5_2Kingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NumberOperation, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku13C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku13C.TabIndex = 61
        Me.txtFhyo5_2Kingaku13C.TabStop = False
        Me.txtFhyo5_2Kingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku13C.Value = Nothing
        '
        'lblInput3Sub2SubTitle
        '
        Me.lblInput3Sub2SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(CType(237, Byte), Integer), Byte), CType(CType(CType(242, Byte), Integer), Byte), CType(CType(CType(242, Byte), Integer), Byte))
        Me.lblInput3Sub2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2SubTitle.Location = New System.Drawing.Point(8, 875)
        Me.lblInput3Sub2SubTitle.Name = "lblInput3Sub2SubTitle"
        Me.lblInput3Sub2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub2SubTitle.TabIndex = 6
        Me.lblInput3Sub2SubTitle.Text = "(2) (1)の事業区分別の課税売上高に係る消費税額の明細"
        '
        'pnlInput3Sub1
        '
        Me.pnlInput3Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(CType(241, Byte), Integer), Byte), CType(CType(CType(239, Byte), Integer), Byte), CType(CType(CType(226, Byte), Integer), Byte))
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku12DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku12D)

    End Sub

End Class
