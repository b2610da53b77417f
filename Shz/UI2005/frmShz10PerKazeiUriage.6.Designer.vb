Partial Public Class frmShz10PerKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, -2)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(2, 140)
        Me.JalnorexLine41.TabIndex = 1992
        Me.JalnorexLine41.TabStop = False
        Dim Appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance205.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance205.TextHAlignAsString = "Center"
        Appearance205.TextVAlignAsString = "Bottom"
        Me.lbl1001x2.Appearance = Appearance205
        Me.lbl1001x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1001x2.JustifyFull = True
        Me.lbl1001x2.JustifyPaddingLeft = 100
        Me.lbl1001x2.JustifyPaddingRight = 100
        Me.lbl1001x2.Location = New System.Drawing.Point(703, 10)
        Me.lbl1001x2.Name = "lbl1001x2"
        Me.lbl1001x2.Size = New System.Drawing.Size(285, 18)
        Me.lbl1001x2.TabIndex = 1991
        Me.lbl1001x2.Text = "R1.10.1以後"
        Dim Appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance206.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance206.TextHAlignAsString = "Center"
        Appearance206.TextVAlignAsString = "Bottom"
        Me.lbl0930x2.Appearance = Appearance206
        Me.lbl0930x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl0930x2.JustifyFull = True
        Me.lbl0930x2.JustifyPaddingLeft = 30
        Me.lbl0930x2.JustifyPaddingRight = 30
        Me.lbl0930x2.Location = New System.Drawing.Point(562, 10)
        Me.lbl0930x2.Name = "lbl0930x2"
        Me.lbl0930x2.Size = New System.Drawing.Size(141, 18)
        Me.lbl0930x2.TabIndex = 1990
        Me.lbl0930x2.Text = "R1.9.30以前"
        Dim Appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance207.TextHAlignAsString = "Center"
        Appearance207.TextVAlignAsString = "Bottom"
        Me.lblFx2x1.Appearance = Appearance207
        Me.lblFx2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx2x1.JustifyFull = True
        Me.lblFx2x1.Location = New System.Drawing.Point(854, 32)
        Me.lblFx2x1.Name = "lblFx2x1"
        Me.lblFx2x1.Size = New System.Drawing.Size(129, 20)
        Me.lblFx2x1.TabIndex = 1989
        Me.lblFx2x1.Text = "うち標準税率"
        Dim Appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance208.TextHAlignAsString = "Right"
        Appearance208.TextVAlignAsString = "Middle"
        Me.lblFx2x2.Appearance = Appearance208
        Me.lblFx2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx2x2.Location = New System.Drawing.Point(883, 52)
        Me.lblFx2x2.Name = "lblFx2x2"
        Me.lblFx2x2.Size = New System.Drawing.Size(100, 20)
        Me.lblFx2x2.TabIndex = 1988
        Me.lblFx2x2.Text = "7.8％適用分"
        Dim Appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance209.TextHAlignAsString = "Right"
        Appearance209.TextVAlignAsString = "Middle"
        Me.lblEx2x2.Appearance = Appearance209
        Me.lblEx2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx2x2.Location = New System.Drawing.Point(740, 52)
        Me.lblEx2x2.Name = "lblEx2x2"
        Me.lblEx2x2.Size = New System.Drawing.Size(100, 20)
        Me.lblEx2x2.TabIndex = 1987
        Me.lblEx2x2.Text = "6.24％適用分"
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(987, 1)
        Me.JalnorexLine50.TabIndex = 1977
        Me.JalnorexLine50.TabStop = False
        Dim Appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance210.TextHAlignAsString = "Center"
        Appearance210.TextVAlignAsString = "Bottom"
        Me.lblEx2x1.Appearance = Appearance210
        Me.lblEx2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx2x1.JustifyFull = True
        Me.lblEx2x1.Location = New System.Drawing.Point(711, 32)
        Me.lblEx2x1.Name = "lblEx2x1"
        Me.lblEx2x1.Size = New System.Drawing.Size(129, 20)
        Me.lblEx2x1.TabIndex = 1986
        Me.lblEx2x1.Text = "うち軽減税率"
        Me.JalnorexLine13.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine13.TabIndex = 1878
        Me.JalnorexLine13.TabStop = False
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance211.TextHAlignAsString = "Center"
        Appearance211.TextVAlignAsString = "Bottom"
        Me.lblDx2x1.Appearance = Appearance211
        Me.lblDx2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx2x1.JustifyFull = True
        Me.lblDx2x1.Location = New System.Drawing.Point(567, 32)
        Me.lblDx2x1.Name = "lblDx2x1"
        Me.lblDx2x1.Size = New System.Drawing.Size(130, 20)
        Me.lblDx2x1.TabIndex = 1984
        Me.lblDx2x1.Text = "うち旧税率"
        Me.JalnorexLine104.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine104.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine104.LineWidth = 2
        Me.JalnorexLine104.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine104.TabIndex = 38
        Me.JalnorexLine104.TabStop = False
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance212.TextHAlignAsString = "Right"
        Appearance212.TextVAlignAsString = "Middle"
        Me.lblDx2x2.Appearance = Appearance212
        Me.lblDx2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx2x2.Location = New System.Drawing.Point(587, 52)
        Me.lblDx2x2.Name = "lblDx2x2"
        Me.lblDx2x2.Size = New System.Drawing.Size(110, 20)
        Me.lblDx2x2.TabIndex = 1985
        Me.lblDx2x2.Text = "6.3％適用分"
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance213.TextHAlignAsString = "Center"
        Appearance213.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku3No.Appearance = Appearance213
        Me.lblKazeiUriageKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku3No.Location = New System.Drawing.Point(397, 78)
        Me.lblKazeiUriageKingaku3No.Name = "lblKazeiUriageKingaku3No"
        Me.lblKazeiUriageKingaku3No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiUriageKingaku3No.TabIndex = 25
        Me.lblKazeiUriageKingaku3No.Text = "③"
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine8.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine8.TabIndex = 1972
        Me.JalnorexLine8.TabStop = False
        Me.txtKazeiUriageKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku3.Location = New System.Drawing.Point(418, 82)
        Me.txtKazeiUriageKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku3.Name = "txtKazeiUriageKingaku3"
        Me.txtKazeiUriageKingaku3.ReadOnly = True
        Me.txtKazeiUriageKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku3.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku3.TabIndex = 8
        Me.txtKazeiUriageKingaku3.TabStop = False
        Me.txtKazeiUriageKingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku3D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku3D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku3D.Location = New System.Drawing.Point(561, 82)
        Me.txtKazeiUriageKingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku3D.Name = "txtKazeiUriageKingaku3D"
        Me.txtKazeiUriageKingaku3D.ReadOnly = True
        Me.txtKazeiUriageKingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku3D.Size = New System.Drawing.Size(139, 25)
        Me.txtKazeiUriageKingaku3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku3D.TabIndex = 9
        Me.txtKazeiUriageKingaku3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku3D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku3E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku3E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku3E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku3E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku3E.Location = New System.Drawing.Point(705, 82)
        Me.txtKazeiUriageKingaku3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku3E.Name = "txtKazeiUriageKingaku3E"
        Me.txtKazeiUriageKingaku3E.ReadOnly = True
        Me.txtKazeiUriageKingaku3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku3E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku3E.TabIndex = 10
        Me.txtKazeiUriageKingaku3E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku3E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.EtchedVertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(394, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 131)
        Me.JalnorexLine34.TabIndex = 1969
        Me.JalnorexLine34.TabStop = False
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance214.TextHAlignAsString = "Left"
        Appearance214.TextVAlignAsString = "Middle"
        Me.lblHeaderFudosan2.Appearance = Appearance214
        Me.lblHeaderFudosan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderFudosan2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderFudosan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderFudosan2.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderFudosan2.Name = "lblHeaderFudosan2"
        Me.lblHeaderFudosan2.Size = New System.Drawing.Size(279, 75)
        Me.lblHeaderFudosan2.TabIndex = 1879
        Me.lblHeaderFudosan2.Text = "(2)不動産所得に係る課税売上高"
        Dim Appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance215.TextHAlignAsString = "Left"
        Appearance215.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku3.Appearance = Appearance215
        Me.lblKazeiUriageKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageKingaku3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku3.Location = New System.Drawing.Point(17, 74)
        Me.lblKazeiUriageKingaku3.Name = "lblKazeiUriageKingaku3"
        Me.lblKazeiUriageKingaku3.Size = New System.Drawing.Size(87, 41)
        Me.lblKazeiUriageKingaku3.TabIndex = 1884
        Me.lblKazeiUriageKingaku3.Text = "課税売上高"
        Me.txtKazeiUriageKingaku3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageKingaku3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku3F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku3F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku3F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku3F.Location = New System.Drawing.Point(848, 82)
        Me.txtKazeiUriageKingaku3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku3F.Name = "txtKazeiUriageKingaku3F"
        Me.txtKazeiUriageKingaku3F.ReadOnly = True
        Me.txtKazeiUriageKingaku3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku3F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku3F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku3F.TabIndex = 11
        Me.txtKazeiUriageKingaku3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku3F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Dim Appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance216.TextHAlignAsString = "Center"
        Appearance216.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku2.Appearance = Appearance216
        Me.lblHeaderKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku2.JustifyFull = True
        Me.lblHeaderKingaku2.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku2.JustifyPaddingRight = 40
        Me.lblHeaderKingaku2.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku2.Name = "lblHeaderKingaku2"
        Me.lblHeaderKingaku2.Size = New System.Drawing.Size(165, 75)
        Me.lblHeaderKingaku2.TabIndex = 1958
        Me.lblHeaderKingaku2.Text = "金額"
        Me.pnlInput3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku5F)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku4F)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku5E)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku5D)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku6E)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku6D)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku4E)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku4D)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine20)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine18)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine38)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine60)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine66)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine48)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageShotokuName)
        Me.pnlInput3.Controls.Add(Me.lbl1001x3)
        Me.pnlInput3.Controls.Add(Me.lbl0930x3)
        Me.pnlInput3.Controls.Add(Me.lblFx3x1)
        Me.pnlInput3.Controls.Add(Me.lblFx3x2)
        Me.pnlInput3.Controls.Add(Me.lblEx3x2)
        Me.pnlInput3.Controls.Add(Me.lblEx3x1)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput3.Controls.Add(Me.lblDx3x1)
        Me.pnlInput3.Controls.Add(Me.lblDx3x2)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine106)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine10)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine158)
        Me.pnlInput3.Controls.Add(Me.lblKazeiUriageKingaku5No)
        Me.pnlInput3.Controls.Add(Me.lblHeaderShotokuName3x1)
        Me.pnlInput3.Controls.Add(Me.lblKazeiUriageKingaku6No)
        Me.pnlInput3.Controls.Add(Me.lblKazeiUriageKingaku4No)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku4)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku6F)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku5)
        Me.pnlInput3.Controls.Add(Me.txtKazeiUriageKingaku6)
        Me.pnlInput3.Controls.Add(Me.lblKazeiUriageKingaku4)
        Me.pnlInput3.Controls.Add(Me.lblKazeiUriageKingaku5)
        Me.pnlInput3.Controls.Add(Me.lblKazeiUriageKingaku6)
        Me.pnlInput3.Controls.Add(Me.lblHeaderShotokuName3x2)
        Me.pnlInput3.Controls.Add(Me.lblHeaderKingaku3)
        Me.pnlInput3.Location = New System.Drawing.Point(0, 293)
        Me.pnlInput3.Name = "pnlInput3"
        Me.pnlInput3.Size = New System.Drawing.Size(989, 198)
        Me.pnlInput3.TabIndex = 66
        Me.txtKazeiUriageKingaku6E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku6E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku6E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku6E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6E.Location = New System.Drawing.Point(706, 164)
        Me.txtKazeiUriageKingaku6E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku6E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku6E.Name = "txtKazeiUriageKingaku6E"
        Me.txtKazeiUriageKingaku6E.ReadOnly = True
        Me.txtKazeiUriageKingaku6E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku6E.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku6E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6E.TabIndex = 23
        Me.txtKazeiUriageKingaku6E.TabStop = False
        Me.txtKazeiUriageKingaku6E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku6E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku6D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku6D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku6D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiUriageKingaku6D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku6D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku6D.Location = New System.Drawing.Point(563, 164)
        Me.txtKazeiUriageKingaku6D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku6D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku6D.Name = "txtKazeiUriageKingaku6D"
        Me.txtKazeiUriageKingaku6D.ReadOnly = True
        Me.txtKazeiUriageKingaku6D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku6D.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiUriageKingaku6D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku6D.TabIndex = 22
        Me.txtKazeiUriageKingaku6D.TabStop = False
        Me.txtKazeiUriageKingaku6D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku6D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku4E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku4E.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku4E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku4E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku4E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku4E.Location = New System.Drawing.Point(705, 82)
        Me.txtKazeiUriageKingaku4E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku4E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku4E.Name = "txtKazeiUriageKingaku4E"
        Me.txtKazeiUriageKingaku4E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.ToRawString, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageKingaku4E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiUriageKingaku4E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4E.TabIndex = 15
        Me.txtKazeiUriageKingaku4E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageKingaku4E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku4D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKazeiUriageKingaku4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku4D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku4D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiUriageKingaku4D.Location = New System.Drawing.Point(562, 82)
    End Sub

End Class
