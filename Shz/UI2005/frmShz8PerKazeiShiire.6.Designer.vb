Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Class frmShz8PerKazeiShiire
  Inherits frmShz8PerTreePageBase

  'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。

  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart6()

    Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    '
    'lblJigyoShotoku2x1
    '
    Me.lblJigyoShotoku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJigyoShotoku2x1.Location = New System.Drawing.Point(41, 70)
    Me.lblJigyoShotoku2x1.Name = "lblJigyoShotoku2x1"
    Me.lblJigyoShotoku2x1.Size = New System.Drawing.Size(19, 18)
    Me.lblJigyoShotoku2x1.TabIndex = 900
    Me.lblJigyoShotoku2x1.Text = "る"
    '
    'lblJigyoShotoku1x6
    '
    Appearance78.TextHAlignAsString = "Center"
    Me.lblJigyoShotoku1x6.Appearance = Appearance78
    Me.lblJigyoShotoku1x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblJigyoShotoku1x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJigyoShotoku1x6.Location = New System.Drawing.Point(19, 174)
    Me.lblJigyoShotoku1x6.Name = "lblJigyoShotoku1x6"
    Me.lblJigyoShotoku1x6.Size = New System.Drawing.Size(19, 18)
    Me.lblJigyoShotoku1x6.TabIndex = 899
    Me.lblJigyoShotoku1x6.Text = "係"
    '
    'lblJigyoShotoku1x5
    '
    Appearance44.TextHAlignAsString = "Center"
    Me.lblJigyoShotoku1x5.Appearance = Appearance44
    Me.lblJigyoShotoku1x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblJigyoShotoku1x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJigyoShotoku1x5.Location = New System.Drawing.Point(19, 154)
    Me.lblJigyoShotoku1x5.Name = "lblJigyoShotoku1x5"
    Me.lblJigyoShotoku1x5.Size = New System.Drawing.Size(19, 18)
    Me.lblJigyoShotoku1x5.TabIndex = 899
    Me.lblJigyoShotoku1x5.Text = "に"
    '
    'lblJigyoShotoku1x4
    '
    Appearance45.TextHAlignAsString = "Center"
    Me.lblJigyoShotoku1x4.Appearance = Appearance45
    Me.lblJigyoShotoku1x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblJigyoShotoku1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJigyoShotoku1x4.Location = New System.Drawing.Point(19, 135)
    Me.lblJigyoShotoku1x4.Name = "lblJigyoShotoku1x4"
    Me.lblJigyoShotoku1x4.Size = New System.Drawing.Size(19, 18)
    Me.lblJigyoShotoku1x4.TabIndex = 899
    Me.lblJigyoShotoku1x4.Text = "得"
    '
    'lblJigyoShotoku1x3
    '
    Appearance46.TextHAlignAsString = "Center"
    Me.lblJigyoShotoku1x3.Appearance = Appearance46
    Me.lblJigyoShotoku1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblJigyoShotoku1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJigyoShotoku1x3.Location = New System.Drawing.Point(19, 113)
    Me.lblJigyoShotoku1x3.Name = "lblJigyoShotoku1x3"
    Me.lblJigyoShotoku1x3.Size = New System.Drawing.Size(19, 18)
    Me.lblJigyoShotoku1x3.TabIndex = 899
    Me.lblJigyoShotoku1x3.Text = "所"
    '
    'lblJigyoShotoku1x2
    '
    Appearance47.TextHAlignAsString = "Center"
    Me.lblJigyoShotoku1x2.Appearance = Appearance47
    Me.lblJigyoShotoku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblJigyoShotoku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJigyoShotoku1x2.Location = New System.Drawing.Point(19, 91)
    Me.lblJigyoShotoku1x2.Name = "lblJigyoShotoku1x2"
    Me.lblJigyoShotoku1x2.Size = New System.Drawing.Size(19, 18)
    Me.lblJigyoShotoku1x2.TabIndex = 899
    Me.lblJigyoShotoku1x2.Text = "業"
    '
    'lblJigyoShotoku1x1
    '
    Appearance53.TextHAlignAsString = "Center"
    Me.lblJigyoShotoku1x1.Appearance = Appearance53
    Me.lblJigyoShotoku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblJigyoShotoku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblJigyoShotoku1x1.Location = New System.Drawing.Point(19, 70)
    Me.lblJigyoShotoku1x1.Name = "lblJigyoShotoku1x1"
    Me.lblJigyoShotoku1x1.Size = New System.Drawing.Size(19, 18)
    Me.lblJigyoShotoku1x1.TabIndex = 899
    Me.lblJigyoShotoku1x1.Text = "事"
    '
    'JalnorexLine5
    '
    Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
    Me.JalnorexLine5.Location = New System.Drawing.Point(582, 1)
    Me.JalnorexLine5.Name = "JalnorexLine5"
    Me.JalnorexLine5.Size = New System.Drawing.Size(1, 926)
    Me.JalnorexLine5.TabIndex = 51
    Me.JalnorexLine5.TabStop = False
    '
    'txtKazeiShiireKingaku4
    '
    Me.txtKazeiShiireKingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtKazeiShiireKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku4.Location = New System.Drawing.Point(585, 206)
    Me.txtKazeiShiireKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku4.Name = "txtKazeiShiireKingaku4"
    Me.txtKazeiShiireKingaku4.ReadOnly = True
    Me.txtKazeiShiireKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku4.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku4.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku4.TabIndex = 5
    Me.txtKazeiShiireKingaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku4.Value = Nothing
    '
    'txtKazeiShiireKingaku1
    '
    Me.txtKazeiShiireKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtKazeiShiireKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku1.Location = New System.Drawing.Point(585, 79)
    Me.txtKazeiShiireKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku1.Name = "txtKazeiShiireKingaku1"
    Me.txtKazeiShiireKingaku1.ReadOnly = True
    Me.txtKazeiShiireKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku1.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku1.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku1.TabIndex = 0
    Me.txtKazeiShiireKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku1.Value = Nothing
    '
    'txtKazeiShiireKingaku6C
    '
    Me.txtKazeiShiireKingaku6C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtKazeiShiireKingaku6C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku6C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku6C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku6C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku6C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku6C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku6C.Location = New System.Drawing.Point(907, 292)
    Me.txtKazeiShiireKingaku6C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku6C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku6C.Name = "txtKazeiShiireKingaku6C"
    Me.txtKazeiShiireKingaku6C.ReadOnly = True
    Me.txtKazeiShiireKingaku6C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku6C.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku6C.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku6C.TabIndex = 9
    Me.txtKazeiShiireKingaku6C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku6C.Value = Nothing
    '
    'txtKazeiShiireKingaku3C
    '
    Me.txtKazeiShiireKingaku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtKazeiShiireKingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku3C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku3C.Location = New System.Drawing.Point(907, 163)
    Me.txtKazeiShiireKingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku3C.Name = "txtKazeiShiireKingaku3C"
    Me.txtKazeiShiireKingaku3C.ReadOnly = True
    Me.txtKazeiShiireKingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku3C.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku3C.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku3C.TabIndex = 4
    Me.txtKazeiShiireKingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku3C.Value = Nothing
    '
    'txtKazeiShiireKingaku6B
    '
    Me.txtKazeiShiireKingaku6B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtKazeiShiireKingaku6B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku6B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku6B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku6B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku6B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku6B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku6B.Location = New System.Drawing.Point(746, 292)
    Me.txtKazeiShiireKingaku6B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku6B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku6B.Name = "txtKazeiShiireKingaku6B"
    Me.txtKazeiShiireKingaku6B.ReadOnly = True
    Me.txtKazeiShiireKingaku6B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku6B.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku6B.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku6B.TabIndex = 8
    Me.txtKazeiShiireKingaku6B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku6B.Value = Nothing
    '
    'txtKazeiShiireKingaku3B
    '
    Me.txtKazeiShiireKingaku3B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtKazeiShiireKingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku3B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku3B.Location = New System.Drawing.Point(746, 163)
    Me.txtKazeiShiireKingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku3B.Name = "txtKazeiShiireKingaku3B"
    Me.txtKazeiShiireKingaku3B.ReadOnly = True
    Me.txtKazeiShiireKingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku3B.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku3B.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku3B.TabIndex = 3
    Me.txtKazeiShiireKingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku3B.Value = Nothing
    '
    'txtKazeiShiireKingaku5
    '
    Me.txtKazeiShiireKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtKazeiShiireKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku5.Location = New System.Drawing.Point(585, 249)
    Me.txtKazeiShiireKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku5.Name = "txtKazeiShiireKingaku5"
    Me.txtKazeiShiireKingaku5.ReadOnly = True
    Me.txtKazeiShiireKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku5.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku5.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku5.TabIndex = 6
    Me.txtKazeiShiireKingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku5.Value = Nothing
    '
    'txtKazeiShiireKingaku2
    '
    Me.txtKazeiShiireKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtKazeiShiireKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku2.Location = New System.Drawing.Point(585, 120)
    Me.txtKazeiShiireKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku2.Name = "txtKazeiShiireKingaku2"
    Me.txtKazeiShiireKingaku2.ReadOnly = True
    Me.txtKazeiShiireKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku2.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku2.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku2.TabIndex = 1
    Me.txtKazeiShiireKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku2.Value = Nothing
    '
    'lblYen3
    '
    Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblYen3.Location = New System.Drawing.Point(1052, 67)
    Me.lblYen3.Name = "lblYen3"
    Me.lblYen3.Size = New System.Drawing.Size(13, 11)
    Me.lblYen3.TabIndex = 1775
    Me.lblYen3.Text = "円"
    '
    'lblYen2
    '
    Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblYen2.Location = New System.Drawing.Point(890, 68)
    Me.lblYen2.Name = "lblYen2"
    Me.lblYen2.Size = New System.Drawing.Size(13, 11)
    Me.lblYen2.TabIndex = 1774
    Me.lblYen2.Text = "円"
    '
    'txtKazeiShiireKingaku12
    '
    Me.txtKazeiShiireKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKazeiShiireKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku12.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKazeiShiireKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku12.Location = New System.Drawing.Point(585, 550)
    Me.txtKazeiShiireKingaku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku12.Name = "txtKazeiShiireKingaku12"
    Me.txtKazeiShiireKingaku12.ReadOnly = True
    Me.txtKazeiShiireKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku12.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku12.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku12.TabIndex = 18
    Me.txtKazeiShiireKingaku12.TabStop = False
    Me.txtKazeiShiireKingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku12.Value = Nothing
    '
    'txtKazeiShiireKingaku9
    '
    Me.txtKazeiShiireKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKazeiShiireKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKazeiShiireKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku9.Location = New System.Drawing.Point(585, 421)
    Me.txtKazeiShiireKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku9.Name = "txtKazeiShiireKingaku9"
    Me.txtKazeiShiireKingaku9.ReadOnly = True
    Me.txtKazeiShiireKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku9.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku9.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku9.TabIndex = 13
    Me.txtKazeiShiireKingaku9.TabStop = False
    Me.txtKazeiShiireKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku9.Value = Nothing
    '
    'txtKazeiShiireKingaku6
    '
    Me.txtKazeiShiireKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKazeiShiireKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKazeiShiireKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtKazeiShiireKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKazeiShiireKingaku6.Location = New System.Drawing.Point(585, 292)
    Me.txtKazeiShiireKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtKazeiShiireKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtKazeiShiireKingaku6.Name = "txtKazeiShiireKingaku6"
    Me.txtKazeiShiireKingaku6.ReadOnly = True
    Me.txtKazeiShiireKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    Me.txtKazeiShiireKingaku6.Size = New System.Drawing.Size(156, 25)
    Me.txtKazeiShiireKingaku6.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Primitives.SpinDirection), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtKazeiShiireKingaku6.TabIndex = 7
    Me.txtKazeiShiireKingaku6.TabStop = False
    Me.txtKazeiShiireKingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKazeiShiireKingaku6.Value = Nothing
    '
    'lblYen1
    '
    Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblYen1.Location = New System.Drawing.Point(728, 68)
    Me.lblYen1.Name = "lblYen1"
    Me.lblYen1.Size = New System.Drawing.Size(13, 11)
    Me.lblYen1.TabIndex = 1773
    Me.lblYen1.Text = "円"
    '
    'txtKazeiShiireKingaku3
    '
    Me.txtKazeiShiireKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKazeiShiireKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKazeiShiireKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
    Me.txtKazeiShiireKingaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
  End Sub
End Class
