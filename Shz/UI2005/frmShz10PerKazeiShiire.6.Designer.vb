Partial Public Class frmShz10PerKazeiShiire
    Inherits frmShz8PerTreePageBase
#Region "Windows フォーム デザイナで生成されたコード"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance


        '
        'lblFx1x1
        '
        Me.lblFx1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx1x1.JustifyFull = True
        Me.lblFx1x1.Location = New System.Drawing.Point(854, 32)
        Me.lblFx1x1.Name = "lblFx1x1"
        Me.lblFx1x1.Size = New System.Drawing.Size(129, 20)
        Me.lblFx1x1.TabIndex = 1983
        Me.lblFx1x1.Text = "うち標準税率"
        '
        'lblFx1x2
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFx1x2.Appearance = Appearance1
        Me.lblFx1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx1x2.Location = New System.Drawing.Point(883, 52)
        Me.lblFx1x2.Name = "lblFx1x2"
        Me.lblFx1x2.Size = New System.Drawing.Size(100, 20)
        Me.lblFx1x2.TabIndex = 1982
        Me.lblFx1x2.Text = "7.8％適用分"
        '
        'lblEx1x2
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblEx1x2.Appearance = Appearance2
        Me.lblEx1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx1x2.Location = New System.Drawing.Point(740, 52)
        Me.lblEx1x2.Name = "lblEx1x2"
        Me.lblEx1x2.Size = New System.Drawing.Size(100, 20)
        Me.lblEx1x2.TabIndex = 1981
        Me.lblEx1x2.Text = "6.24％適用分"
        '
        'lblEx1x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblEx1x1.Appearance = Appearance3
        Me.lblEx1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx1x1.JustifyFull = True
        Me.lblEx1x1.Location = New System.Drawing.Point(711, 32)
        Me.lblEx1x1.Name = "lblEx1x1"
        Me.lblEx1x1.Size = New System.Drawing.Size(129, 20)
        Me.lblEx1x1.TabIndex = 1980
        Me.lblEx1x1.Text = "うち軽減税率"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Verticle
        Me.JalnorexLine21.Location = New System.Drawing.Point(394, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 155)
        Me.JalnorexLine21.TabIndex = 1979
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine89.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine89.LineWidth = 2
        Me.JalnorexLine89.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine89.TabIndex = 1878
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine98.LineWidth = 2
        Me.JalnorexLine98.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine98.TabIndex = 38
        Me.JalnorexLine98.TabStop = False
        '
        'lblDx1x1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblDx1x1.Appearance = Appearance4
        Me.lblDx1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx1x1.JustifyFull = True
        Me.lblDx1x1.Location = New System.Drawing.Point(567, 32)
        Me.lblDx1x1.Name = "lblDx1x1"
        Me.lblDx1x1.Size = New System.Drawing.Size(130, 20)
        Me.lblDx1x1.TabIndex = 3
        Me.lblDx1x1.Text = "うち旧税率"
        '
        'lblKazeiShiireKingaku1No
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku1No.Appearance = Appearance5
        Me.lblKazeiShiireKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku1No.Location = New System.Drawing.Point(397, 76)
        Me.lblKazeiShiireKingaku1No.Name = "lblKazeiShiireKingaku1No"
        Me.lblKazeiShiireKingaku1No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku1No.TabIndex = 11
        Me.lblKazeiShiireKingaku1No.Text = "①"
        '
        'lblKazeiShiireKingaku2No
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku2No.Appearance = Appearance6
        Me.lblKazeiShiireKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku2No.Location = New System.Drawing.Point(397, 117)
        Me.lblKazeiShiireKingaku2No.Name = "lblKazeiShiireKingaku2No"
        Me.lblKazeiShiireKingaku2No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku2No.TabIndex = 18
        Me.lblKazeiShiireKingaku2No.Text = "②"
        '
        'txtKazeiShiireKingaku1
        '
        Me.txtKazeiShiireKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtKazeiShiireKingaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1.Location = New System.Drawing.Point(418, 88)
        Me.txtKazeiShiireKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku1.Name = "txtKazeiShiireKingaku1"
        Me.txtKazeiShiireKingaku1.ReadOnly = True
        Me.txtKazeiShiireKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku1.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1.TabIndex = 0
        Me.txtKazeiShiireKingaku1.TabStop = False
        Me.txtKazeiShiireKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblYen1
        '
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(543, 76)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(13, 11)
        Me.lblYen1.TabIndex = 1773
        Me.lblYen1.Text = "円"
        '
        'txtKazeiShiireKingaku2
        '
        Me.txtKazeiShiireKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtKazeiShiireKingaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2.Location = New System.Drawing.Point(418, 123)
        Me.txtKazeiShiireKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku2.Name = "txtKazeiShiireKingaku2"
        Me.txtKazeiShiireKingaku2.ReadOnly = True
        Me.txtKazeiShiireKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku2.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2.TabIndex = 4
        Me.txtKazeiShiireKingaku2.TabStop = False
        Me.txtKazeiShiireKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblYen2
        '
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(686, 76)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(13, 11)
        Me.lblYen2.TabIndex = 1774
        Me.lblYen2.Text = "円"
        '
        'lblYen3
        '
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(829, 76)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(13, 11)
        Me.lblYen3.TabIndex = 1775
        Me.lblYen3.Text = "円"
        '
        'txtKazeiShiireKingaku1D
        '
        Me.txtKazeiShiireKingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtKazeiShiireKingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1D.Location = New System.Drawing.Point(561, 88)
        Me.txtKazeiShiireKingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku1D.Name = "txtKazeiShiireKingaku1D"
        Me.txtKazeiShiireKingaku1D.ReadOnly = True
        Me.txtKazeiShiireKingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku1D.Size = New System.Drawing.Size(139, 25)
        Me.txtKazeiShiireKingaku1D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1D.TabIndex = 1
        Me.txtKazeiShiireKingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku1D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku2D
        '
        Me.txtKazeiShiireKingaku2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku2D.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtKazeiShiireKingaku2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2D.Location = New System.Drawing.Point(561, 123)
        Me.txtKazeiShiireKingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku2D.Name = "txtKazeiShiireKingaku2D"
        Me.txtKazeiShiireKingaku2D.ReadOnly = True
        Me.txtKazeiShiireKingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku2D.Size = New System.Drawing.Size(139, 25)
        Me.txtKazeiShiireKingaku2D.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2D.TabIndex = 5
        Me.txtKazeiShiireKingaku2D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku2D.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku1E
        '
        Me.txtKazeiShiireKingaku1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku1E.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtKazeiShiireKingaku1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku1E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1E.Location = New System.Drawing.Point(705, 88)
        Me.txtKazeiShiireKingaku1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku1E.Name = "txtKazeiShiireKingaku1E"
        Me.txtKazeiShiireKingaku1E.ReadOnly = True
        Me.txtKazeiShiireKingaku1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku1E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku1E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1E.TabIndex = 2
        Me.txtKazeiShiireKingaku1E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku1E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku2E
        '
        Me.txtKazeiShiireKingaku2E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku2E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku2E.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtKazeiShiireKingaku2E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku2E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2E.Location = New System.Drawing.Point(705, 123)
        Me.txtKazeiShiireKingaku2E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku2E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku2E.Name = "txtKazeiShiireKingaku2E"
        Me.txtKazeiShiireKingaku2E.ReadOnly = True
        Me.txtKazeiShiireKingaku2E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku2E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku2E.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2E.TabIndex = 6
        Me.txtKazeiShiireKingaku2E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku2E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblHeaderJigyo1
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblHeaderJigyo1.Appearance = Appearance7
        Me.lblHeaderJigyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderJigyo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderJigyo1.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderJigyo1.Name = "lblHeaderJigyo1"
        Me.lblHeaderJigyo1.Size = New System.Drawing.Size(228, 75)
        Me.lblHeaderJigyo1.TabIndex = 1780
        Me.lblHeaderJigyo1.Text = "(1)事業所得に係る課税仕入高"
        '
        'lblKazeiShiireKingaku1
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku1.Appearance = Appearance8
        Me.lblKazeiShiireKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku1.Location = New System.Drawing.Point(17, 74)
        Me.lblKazeiShiireKingaku1.Name = "lblKazeiShiireKingaku1"
        Me.lblKazeiShiireKingaku1.Size = New System.Drawing.Size(216, 42)
        Me.lblKazeiShiireKingaku1.TabIndex = 1780
        Me.lblKazeiShiireKingaku1.Text = "営業等課税仕入高"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine33.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine33.TabIndex = 1957
        Me.JalnorexLine33.TabStop = False
        '
        'lblHeaderKingaku1
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku1.Appearance = Appearance9
        Me.lblHeaderKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku1.JustifyFull = True
        Me.lblHeaderKingaku1.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku1.JustifyPaddingRight = 40
        Me.lblHeaderKingaku1.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku1.Name = "lblHeaderKingaku1"
        Me.lblHeaderKingaku1.Size = New System.Drawing.Size(165, 75)
        Me.lblHeaderKingaku1.TabIndex = 1
        Me.lblHeaderKingaku1.Text = "金額"
        '
        'lblDx1x2
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblDx1x2.Appearance = Appearance10
        Me.lblDx1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx1x2.Location = New System.Drawing.Point(587, 52)
        Me.lblDx1x2.Name = "lblDx1x2"
        Me.lblDx1x2.Size = New System.Drawing.Size(110, 20)
        Me.lblDx1x2.TabIndex = 1807
        Me.lblDx1x2.Text = "6.3％適用分"
        '
        'txtKazeiShiireKingaku2F
        '
        Me.txtKazeiShiireKingaku2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku2F.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtKazeiShiireKingaku2F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2F.Location = New System.Drawing.Point(848, 123)
        Me.txtKazeiShiireKingaku2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku2F.Name = "txtKazeiShiireKingaku2F"
        Me.txtKazeiShiireKingaku2F.ReadOnly = True
        Me.txtKazeiShiireKingaku2F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku2F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku2F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2F.TabIndex = 7
        Me.txtKazeiShiireKingaku2F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku2F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku1F
        '
        Me.txtKazeiShiireKingaku1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku1F.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtKazeiShiireKingaku1F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1F.Location = New System.Drawing.Point(848, 88)
        Me.txtKazeiShiireKingaku1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku1F.Name = "txtKazeiShiireKingaku1F"
        Me.txtKazeiShiireKingaku1F.ReadOnly = True
        Me.txtKazeiShiireKingaku1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku1F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku1F.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1F.TabIndex = 3
        Me.txtKazeiShiireKingaku1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireKingaku1F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiShiireKingaku2
        '
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku2.Appearance = Appearance11
        Me.lblKazeiShiireKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku2.Location = New System.Drawing.Point(17, 115)
        Me.lblKazeiShiireKingaku2.Name = "lblKazeiShiireKingaku2"
        Me.lblKazeiShiireKingaku2.Size = New System.Drawing.Size(216, 41)
        Me.lblKazeiShiireKingaku2.TabIndex = 1876
        Me.lblKazeiShiireKingaku2.Text = "農業課税仕入高"
        '
        'lblTitle1
        '
        Appearance12.TextHAlignAsString = "Center"
        Me.lblTitle1.Appearance = Appearance12
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(352, 28)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(141, 18)
        Me.lblTitle1.TabIndex = 61
        Me.lblTitle1.Text = "課税仕入高計算表"
        '
        'txtKazeiShiireKingaku5D
        '
        Me.txtKazeiShiireKingaku5D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku5D.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtKazeiShiireKingaku5D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")

    End Sub

#End Region

End Class
