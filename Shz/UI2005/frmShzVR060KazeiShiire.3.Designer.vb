Partial Public Class frmShzVR060KazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKazeiShiireKingaku6F
        '
        Me.txtKazeiShiireKingaku6F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku6F.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueToNull
        Me.txtKazeiShiireKingaku6F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku6F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6F.Location = New System.Drawing.Point(848, 164)
        Me.txtKazeiShiireKingaku6F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku6F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku6F.Name = "txtKazeiShiireKingaku6F"
        Me.txtKazeiShiireKingaku6F.ReadOnly = True
        Me.txtKazeiShiireKingaku6F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku6F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku6F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6F.TabIndex = 29
        Me.txtKazeiShiireKingaku6F.TabStop = False
        Me.txtKazeiShiireKingaku6F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireKingaku6F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku5
        '
        Me.txtKazeiShiireKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueToNull
        Me.txtKazeiShiireKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku5.Location = New System.Drawing.Point(418, 123)
        Me.txtKazeiShiireKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku5.Name = "txtKazeiShiireKingaku5"
        Me.txtKazeiShiireKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku5.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku5.TabIndex = 21
        Me.txtKazeiShiireKingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireKingaku5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku6
        '
        Me.txtKazeiShiireKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueToNull
        Me.txtKazeiShiireKingaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku6.Location = New System.Drawing.Point(418, 164)
        Me.txtKazeiShiireKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku6.Name = "txtKazeiShiireKingaku6"
        Me.txtKazeiShiireKingaku6.ReadOnly = True
        Me.txtKazeiShiireKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku6.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku6.TabIndex = 26
        Me.txtKazeiShiireKingaku6.TabStop = False
        Me.txtKazeiShiireKingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireKingaku6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiShiireKingaku4
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku4.Appearance = Appearance1
        Me.lblKazeiShiireKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku4.Location = New System.Drawing.Point(17, 74)
        Me.lblKazeiShiireKingaku4.Name = "lblKazeiShiireKingaku4"
        Me.lblKazeiShiireKingaku4.Size = New System.Drawing.Size(329, 42)
        Me.lblKazeiShiireKingaku4.TabIndex = 1780
        Me.lblKazeiShiireKingaku4.Text = "損益計算書の仕入金額と経費の金額の合計額"
        '
        'lblKazeiShiireKingaku5
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku5.Appearance = Appearance4
        Me.lblKazeiShiireKingaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku5.Location = New System.Drawing.Point(17, 115)
        Me.lblKazeiShiireKingaku5.Name = "lblKazeiShiireKingaku5"
        Me.lblKazeiShiireKingaku5.Size = New System.Drawing.Size(279, 42)
        Me.lblKazeiShiireKingaku5.TabIndex = 1780
        Me.lblKazeiShiireKingaku5.Text = "④のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku6
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku6.Appearance = Appearance5
        Me.lblKazeiShiireKingaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku6.Location = New System.Drawing.Point(17, 156)
        Me.lblKazeiShiireKingaku6.Name = "lblKazeiShiireKingaku6"
        Me.lblKazeiShiireKingaku6.Size = New System.Drawing.Size(244, 41)
        Me.lblKazeiShiireKingaku6.TabIndex = 1780
        Me.lblKazeiShiireKingaku6.Text = "差引課税仕入高（④－⑤）"
        '
        'lblHeaderShotokuName3x2
        '
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHeaderShotokuName3x2.Appearance = Appearance15
        Me.lblHeaderShotokuName3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderShotokuName3x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderShotokuName3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderShotokuName3x2.Location = New System.Drawing.Point(124, 1)
        Me.lblHeaderShotokuName3x2.Name = "lblHeaderShotokuName3x2"
        Me.lblHeaderShotokuName3x2.Size = New System.Drawing.Size(184, 72)
        Me.lblHeaderShotokuName3x2.TabIndex = 1874
        Me.lblHeaderShotokuName3x2.Text = "）所得に係る課税仕入高"
        '
        'lblHeaderKingaku3
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku3.Appearance = Appearance10
        Me.lblHeaderKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku3.JustifyFull = True
        Me.lblHeaderKingaku3.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku3.JustifyPaddingRight = 40
        Me.lblHeaderKingaku3.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku3.Name = "lblHeaderKingaku3"
        Me.lblHeaderKingaku3.Size = New System.Drawing.Size(165, 75)
        Me.lblHeaderKingaku3.TabIndex = 1889
        Me.lblHeaderKingaku3.Text = "金額"
        '
        'lblFGx3
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblFGx3.Appearance = Appearance3
        Me.lblFGx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFGx3.Location = New System.Drawing.Point(847, 11)
        Me.lblFGx3.Name = "lblFGx3"
        Me.lblFGx3.Size = New System.Drawing.Size(284, 20)
        Me.lblFGx3.TabIndex = 2009
        Me.lblFGx3.Text = "うち標準税率7.8%適用分"
        '
        'pnlInput2
        '
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput2.Controls.Add(Me.lblFx2)
        Me.pnlInput2.Controls.Add(Me.lblGx2x1)
        Me.pnlInput2.Controls.Add(Me.lblGx2x2)
        Me.pnlInput2.Controls.Add(Me.lblEx2x2)
        Me.pnlInput2.Controls.Add(Me.lblEx2x1)
        Me.pnlInput2.Controls.Add(Me.lblDx2)
        Me.pnlInput2.Controls.Add(Me.lblDEx2)
        Me.pnlInput2.Controls.Add(Me.txtKazeiShiireKingaku3G)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine59)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine47)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine27)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine50)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine104)
        Me.pnlInput2.Controls.Add(Me.lblKazeiShiireKingaku3No)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput2.Controls.Add(Me.txtKazeiShiireKingaku3)
        Me.pnlInput2.Controls.Add(Me.txtKazeiShiireKingaku3D)
        Me.pnlInput2.Controls.Add(Me.txtKazeiShiireKingaku3E)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine34)
        Me.pnlInput2.Controls.Add(Me.lblHeaderFudosan2)
        Me.pnlInput2.Controls.Add(Me.lblKazeiShiireKingaku3)
        Me.pnlInput2.Controls.Add(Me.txtKazeiShiireKingaku3F)
        Me.pnlInput2.Controls.Add(Me.lblHeaderKingaku2)
        Me.pnlInput2.Controls.Add(Me.lblFGx2)
        Me.pnlInput2.Location = New System.Drawing.Point(0, 167)
        Me.pnlInput2.Name = "pnlInput2"
        Me.pnlInput2.Size = New System.Drawing.Size(1132, 116)
        Me.pnlInput2.TabIndex = 1
        '
        'lblFx2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblFx2.Appearance = Appearance16
        Me.lblFx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx2.Location = New System.Drawing.Point(847, 34)
        Me.lblFx2.Name = "lblFx2"
        Me.lblFx2.Size = New System.Drawing.Size(139, 38)
        Me.lblFx2.TabIndex = 2005
        Me.lblFx2.Text = "課税仕入高"
        '
        'lblGx2x1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblGx2x1.Appearance = Appearance2
        Me.lblGx2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGx2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGx2x1.JustifyFull = True
        Me.lblGx2x1.Location = New System.Drawing.Point(989, 33)
        Me.lblGx2x1.Name = "lblGx2x1"
        Me.lblGx2x1.Size = New System.Drawing.Size(140, 20)
        Me.lblGx2x1.TabIndex = 2004
        Me.lblGx2x1.Text = "経過措置(8割控除)の"
        '
        'lblGx2x2
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblGx2x2.Appearance = Appearance17
        Me.lblGx2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGx2x2.JustifyFull = True
        Me.lblGx2x2.Location = New System.Drawing.Point(989, 53)
        Me.lblGx2x2.Name = "lblGx2x2"
        Me.lblGx2x2.Size = New System.Drawing.Size(140, 20)
        Me.lblGx2x2.TabIndex = 2003
        Me.lblGx2x2.Text = "適用を受ける課税仕入高"
        '
        'lblEx2x2
        '
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblEx2x2.Appearance = Appearance19
        Me.lblEx2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx2x2.JustifyFull = True
        Me.lblEx2x2.Location = New System.Drawing.Point(704, 53)
        Me.lblEx2x2.Name = "lblEx2x2"
        Me.lblEx2x2.Size = New System.Drawing.Size(140, 20)
        Me.lblEx2x2.TabIndex = 2002
        Me.lblEx2x2.Text = "適用を受ける課税仕入高"
        '
        'lblEx2x1
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Bottom"
        Me.lblEx2x1.Appearance = Appearance20
        Me.lblEx2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx2x1.JustifyFull = True
        Me.lblEx2x1.Location = New System.Drawing.Point(704, 33)
        Me.lblEx2x1.Name = "lblEx2x1"
        Me.lblEx2x1.Size = New System.Drawing.Size(140, 20)
        Me.lblEx2x1.TabIndex = 2001
        Me.lblEx2x1.Text = "経過措置(8割控除)の"
        '
        'lblDx2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblDx2.Appearance = Appearance18
        Me.lblDx2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx2.Location = New System.Drawing.Point(560, 34)
        Me.lblDx2.Name = "lblDx2"
        Me.lblDx2.Size = New System.Drawing.Size(141, 38)
        Me.lblDx2.TabIndex = 2000
        Me.lblDx2.Text = "課税仕入高"
        '
        'lblDEx2
        '
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblDEx2.Appearance = Appearance14
        Me.lblDEx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDEx2.Location = New System.Drawing.Point(560, 11)
        Me.lblDEx2.Name = "lblDEx2"
        Me.lblDEx2.Size = New System.Drawing.Size(284, 20)
        Me.lblDEx2.TabIndex = 1998
        Me.lblDEx2.Text = "うち軽減税率6.24%適用分"
        '
        'txtKazeiShiireKingaku3G
        '
        Me.txtKazeiShiireKingaku3G.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku3G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku3G.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueToNull
        Me.txtKazeiShiireKingaku3G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku3G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3G.Location = New System.Drawing.Point(990, 82)
        Me.txtKazeiShiireKingaku3G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku3G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku3G.Name = "txtKazeiShiireKingaku3G"
        Me.txtKazeiShiireKingaku3G.ReadOnly = True
        Me.txtKazeiShiireKingaku3G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku3G.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku3G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3G.TabIndex = 14
        Me.txtKazeiShiireKingaku3G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireKingaku3G.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine59.Location = New System.Drawing.Point(987, 32)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine59.TabIndex = 1996
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine47.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(571, 1)
        Me.JalnorexLine47.TabIndex = 1962
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(1130, 2)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 112)
        Me.JalnorexLine12.TabIndex = 1995
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine2.Location = New System.Drawing.Point(845, 10)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 105)
        Me.JalnorexLine2.TabIndex = 1978
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine27.Location = New System.Drawing.Point(702, 32)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine27.TabIndex = 1970
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine26.Location = New System.Drawing.Point(558, 9)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine26.TabIndex = 1971
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine61.Location = New System.Drawing.Point(415, 73)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine61.TabIndex = 1994
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, -2)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(2, 140)
        Me.JalnorexLine41.TabIndex = 1992
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine50.TabIndex = 1977
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine13.TabIndex = 1878
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine104.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine104.LineWidth = 2
        Me.JalnorexLine104.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine104.TabIndex = 38
        Me.JalnorexLine104.TabStop = False
        '
        'lblKazeiShiireKingaku3No
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku3No.Appearance = Appearance11
        Me.lblKazeiShiireKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku3No.Location = New System.Drawing.Point(396, 78)
        Me.lblKazeiShiireKingaku3No.Name = "lblKazeiShiireKingaku3No"
        Me.lblKazeiShiireKingaku3No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku3No.TabIndex = 25
        Me.lblKazeiShiireKingaku3No.Text = "③"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine8.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(571, 1)
        Me.JalnorexLine8.TabIndex = 1972
        Me.JalnorexLine8.TabStop = False
        '
        'txtKazeiShiireKingaku3
        '
        Me.txtKazeiShiireKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueToNull
        Me.txtKazeiShiireKingaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3.Location = New System.Drawing.Point(418, 82)
        Me.txtKazeiShiireKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku3.Name = "txtKazeiShiireKingaku3"
        Me.txtKazeiShiireKingaku3.ReadOnly = True
        Me.txtKazeiShiireKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku3.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3.TabIndex = 10
        Me.txtKazeiShiireKingaku3.TabStop = False
        Me.txtKazeiShiireKingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireKingaku3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku3D
        '
        Me.txtKazeiShiireKingaku3D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku3D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueToNull
        Me.txtKazeiShiireKingaku3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku3D.Location = New System.Drawing.Point(561, 82)
        Me.txtKazeiShiireKingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku3D.Name = "txtKazeiShiireKingaku3D"
        Me.txtKazeiShiireKingaku3D.ReadOnly = True
        Me.txtKazeiShiireKingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku3D.Size = New System.Drawing.Size(139, 25)
        Me.txtKazeiShiireKingaku3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku3D.TabIndex = 11
        Me.txtKazeiShiireKingaku3D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShiireKingaku3D.Value = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
