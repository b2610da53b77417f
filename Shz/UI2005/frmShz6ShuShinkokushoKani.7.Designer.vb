Partial Class frmShz6ShuShinkokushoKani
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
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
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKazeiUriage3Rate
        '
        Me.txtKazeiUriage3Rate.ClearAction = GrapeCity.Win.Input.ClearAction.SetPrecedingValue
        Me.txtKazeiUriage3Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage3Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage3Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage3Rate.Location = New System.Drawing.Point(277, 227)
        Me.txtKazeiUriage3Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage3Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage3Rate.Name = "txtKazeiUriage3Rate"
        Me.txtKazeiUriage3Rate.ReadOnly = True
        Me.txtKazeiUriage3Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift" & _
                "+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtKazeiUriage3Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage3Rate.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Visibility.Automatic, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Rate.TabIndex = 18
        Me.txtKazeiUriage3Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKazeiUriage3Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage3Rate.Value = Nothing
        '
        'lblBango33
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblBango33.Appearance = Appearance1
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
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.大枠_右
        Me.JalnorexLine29.Location = New System.Drawing.Point(259, 225)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine29.TabIndex = 1313
        Me.JalnorexLine29.TabStop = False
        '
        'lblKazeiUriage3Kingaku
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage3Kingaku.Appearance = Appearance2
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
        Me.txtKazeiUriage2Rate.ClearAction = GrapeCity.Win.Input.ClearAction.SetPrecedingValue
        Me.txtKazeiUriage2Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage2Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage2Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage2Rate.Location = New System.Drawing.Point(277, 203)
        Me.txtKazeiUriage2Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage2Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage2Rate.Name = "txtKazeiUriage2Rate"
        Me.txtKazeiUriage2Rate.ReadOnly = True
        Me.txtKazeiUriage2Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift" & _
                "+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtKazeiUriage2Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage2Rate.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Visibility.Automatic, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Rate.TabIndex = 17
        Me.txtKazeiUriage2Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKazeiUriage2Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage2Rate.Value = Nothing
        '
        'lblBango32
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblBango32.Appearance = Appearance3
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
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.大枠_右
        Me.JalnorexLine28.Location = New System.Drawing.Point(259, 201)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine28.TabIndex = 1307
        Me.JalnorexLine28.TabStop = False
        '
        'lblKazeiUriage2Kingaku
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage2Kingaku.Appearance = Appearance4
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
        Me.txtKazeiUriage1Rate.ClearAction = GrapeCity.Win.Input.ClearAction.SetPrecedingValue
        Me.txtKazeiUriage1Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage1Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage1Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage1Rate.Location = New System.Drawing.Point(277, 179)
        Me.txtKazeiUriage1Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage1Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage1Rate.Name = "txtKazeiUriage1Rate"
        Me.txtKazeiUriage1Rate.ReadOnly = True
        Me.txtKazeiUriage1Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift" & _
                "+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.FocusSpinDown, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        Me.txtKazeiUriage1Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage1Rate.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Visibility.Automatic, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Rate.TabIndex = 16
        Me.txtKazeiUriage1Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKazeiUriage1Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage1Rate.Value = Nothing
        '
        'lblBango31
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblBango31.Appearance = Appearance5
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
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.大枠_右
        Me.JalnorexLine27.Location = New System.Drawing.Point(259, 177)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine27.TabIndex = 1301
        Me.JalnorexLine27.TabStop = False
        '
        'lblKazeiUriage1Kingaku
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage1Kingaku.Appearance = Appearance6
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
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblUriageWariai.Appearance = Appearance7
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
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblBangoSpace1.Appearance = Appearance8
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
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblTani.Appearance = Appearance9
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
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKazeiUriagedaka.Appearance = Appearance10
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
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance11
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
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblJigyoKbn.Appearance = Appearance12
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
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.大枠_右
        Me.JalnorexLine26.Location = New System.Drawing.Point(207, 588)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(143, 32)
        Me.JalnorexLine26.TabIndex = 1282
        Me.JalnorexLine26.TabStop = False
        '
        'lblKozaBango
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKozaBango.Appearance = Appearance13
        Me.lblKozaBango.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaBango.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaBango.JustifyPaddingLeft = 5
        Me.lblKozaBango.JustifyPaddingRight = 5
        Me.lblKozaBango.Location = New System.Drawing.Point(146, 588)
        Me.lblKozaBango.Name = "lblKozaBango"
        Me.lblKozaBango.Size = New System.Drawing.Size(62, 32)
        Me.lblKozaBango.TabIndex = 1281
        Me.lblKozaBango.Text = "口座番号"
        '
        'lblSankoJiko
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSankoJiko.Appearance = Appearance14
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
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi2.Appearance = Appearance15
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
        Appearance16.BorderColor = System.Drawing.Color.Black
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblFukijiko.Appearance = Appearance16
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
        Appearance17.BorderColor = System.Drawing.Color.Black
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblBango30.Appearance = Appearance17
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
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblBango29.Appearance = Appearance18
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
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi1.Appearance = Appearance19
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
        '
        'lblBango28
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblBango28.Appearance = Appearance20
        Me.lblBango28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango28.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango28.Location = New System.Drawing.Point(349, 61)
        Me.lblBango28.Name = "lblBango28"
        Me.lblBango28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango28.Size = New System.Drawing.Size(25, 30)
        Me.lblBango28.TabIndex = 1
        Me.lblBango28.Text = "33"
        '
        'lblKojiShinkoKijun1
        '
        Appearance21.BorderColor = System.Drawing.Color.Black
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun1.Appearance = Appearance21
        Me.lblKojiShinkoKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojiShinkoKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun1.JustifyFull = True
        Me.lblKojiShinkoKijun1.JustifyPaddingLeft = 10
        Me.lblKojiShinkoKijun1.JustifyPaddingRight = 10
        Me.lblKojiShinkoKijun1.Location = New System.Drawing.Point(30, 61)
        Me.lblKojiShinkoKijun1.Name = "lblKojiShinkoKijun1"
        Me.lblKojiShinkoKijun1.Size = New System.Drawing.Size(187, 30)
        Me.lblKojiShinkoKijun1.TabIndex = 1206
        Me.lblKojiShinkoKijun1.Text = "工事進行基準の適用"
        '
        'lblBango27
        '
        Appearance22.BorderColor = System.Drawing.Color.Black
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblBango27.Appearance = Appearance22
        Me.lblBango27.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango27.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango27.Location = New System.Drawing.Point(349, 32)
        Me.lblBango27.Name = "lblBango27"
        Me.lblBango27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango27.Size = New System.Drawing.Size(25, 30)
        Me.lblBango27.TabIndex = 1205
        Me.lblBango27.Text = "32"
        '
        'lblNobebaraiKijun1
        '
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun1.Appearance = Appearance23
        Me.lblNobebaraiKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun1.JustifyFull = True
        Me.lblNobebaraiKijun1.JustifyPaddingLeft = 10
        Me.lblNobebaraiKijun1.JustifyPaddingRight = 10
        Me.lblNobebaraiKijun1.Location = New System.Drawing.Point(30, 32)
        Me.lblNobebaraiKijun1.Name = "lblNobebaraiKijun1"
        Me.lblNobebaraiKijun1.Size = New System.Drawing.Size(187, 30)
        Me.lblNobebaraiKijun1.TabIndex = 1202
        Me.lblNobebaraiKijun1.Text = "延払基準等の適用"
        '
        'lblBango26
        '
        Appearance24.BorderColor = System.Drawing.Color.Black
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblBango26.Appearance = Appearance24
        Me.lblBango26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango26.Location = New System.Drawing.Point(349, 3)
        Me.lblBango26.Name = "lblBango26"
        Me.lblBango26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango26.Size = New System.Drawing.Size(25, 30)
        Me.lblBango26.TabIndex = 0
        Me.lblBango26.Text = "31"
        '
        'lblKappuKijun1
        '
        Appearance25.BorderColor = System.Drawing.Color.Black
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKappuKijun1.Appearance = Appearance25
        Me.lblKappuKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun1.JustifyFull = True
        Me.lblKappuKijun1.JustifyPaddingLeft = 10
        Me.lblKappuKijun1.JustifyPaddingRight = 10
        Me.lblKappuKijun1.Location = New System.Drawing.Point(30, 3)
        Me.lblKappuKijun1.Name = "lblKappuKijun1"
        Me.lblKappuKijun1.Size = New System.Drawing.Size(187, 30)
        Me.lblKappuKijun1.TabIndex = 1198
        Me.lblKappuKijun1.Text = "割賦基準の適用"
        '
        'lblYokinNo2
        '
        Appearance26.BorderColor = System.Drawing.Color.Black
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblYokinNo2.Appearance = Appearance26
        Me.lblYokinNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinNo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinNo2.JustifyPaddingLeft = 5
        Me.lblYokinNo2.JustifyPaddingRight = 5
        Me.lblYokinNo2.Location = New System.Drawing.Point(146, 619)
        Me.lblYokinNo2.Name = "lblYokinNo2"
        Me.lblYokinNo2.Size = New System.Drawing.Size(204, 29)
        Me.lblYokinNo2.TabIndex = 38
        '
        'chkKappuKijunMuko
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.FontData.SizeInPoints = 11.0!
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.chkKappuKijunMuko.Appearance = Appearance27
        Me.chkKappuKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunMuko.Location = New System.Drawing.Point(295, 8)
        Me.chkKappuKijunMuko.Name = "chkKappuKijunMuko"
    End Sub

End Class
