Partial Public Class frmShzVR060KazeiShiire
    Inherits Global.Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase


    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance243 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 155)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1132, 1)
        Me.JalnorexLine16.TabIndex = 1888
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1132, 1)
        Me.JalnorexLine15.TabIndex = 1887
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(394, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 205)
        Me.JalnorexLine5.TabIndex = 1914
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(2, 240)
        Me.JalnorexLine51.TabIndex = 1999
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine268
        '
        Me.JalnorexLine268.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine268.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine268.LineWidth = 2
        Me.JalnorexLine268.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine268.Name = "JalnorexLine268"
        Me.JalnorexLine268.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine268.TabIndex = 1878
        Me.JalnorexLine268.TabStop = False
        '
        'JalnorexLine320
        '
        Me.JalnorexLine320.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine320.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine320.LineWidth = 2
        Me.JalnorexLine320.Location = New System.Drawing.Point(0, 196)
        Me.JalnorexLine320.Name = "JalnorexLine320"
        Me.JalnorexLine320.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine320.TabIndex = 38
        Me.JalnorexLine320.TabStop = False
        '
        'txtKazeiShiireKingaku9F
        '
        Me.txtKazeiShiireKingaku9F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9F.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtKazeiShiireKingaku9F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9F.Location = New System.Drawing.Point(848, 164)
        Me.txtKazeiShiireKingaku9F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9F.Name = "txtKazeiShiireKingaku9F"
        Me.txtKazeiShiireKingaku9F.ReadOnly = True
        Me.txtKazeiShiireKingaku9F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku9F.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku9F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9F.TabIndex = 44
        Me.txtKazeiShiireKingaku9F.TabStop = False
        Me.txtKazeiShiireKingaku9F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiShiireKingaku9F.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiShiireKingaku9No
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku9No.Appearance = Appearance70
        Me.lblKazeiShiireKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku9No.Location = New System.Drawing.Point(396, 160)
        Me.lblKazeiShiireKingaku9No.Name = "lblKazeiShiireKingaku9No"
        Me.lblKazeiShiireKingaku9No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku9No.TabIndex = 11
        Me.lblKazeiShiireKingaku9No.Text = "⑨"
        '
        'lblKazeiShiireKingaku7No
        '
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku7No.Appearance = Appearance139
        Me.lblKazeiShiireKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku7No.Location = New System.Drawing.Point(396, 78)
        Me.lblKazeiShiireKingaku7No.Name = "lblKazeiShiireKingaku7No"
        Me.lblKazeiShiireKingaku7No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku7No.TabIndex = 25
        Me.lblKazeiShiireKingaku7No.Text = "⑦"
        '
        'lblHeaderGyomu4
        '
        Appearance243.TextHAlignAsString = "Left"
        Appearance243.TextVAlignAsString = "Middle"
        Me.lblHeaderGyomu4.Appearance = Appearance243
        Me.lblHeaderGyomu4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderGyomu4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderGyomu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderGyomu4.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderGyomu4.Name = "lblHeaderGyomu4"
        Me.lblHeaderGyomu4.Size = New System.Drawing.Size(341, 75)
        Me.lblHeaderGyomu4.TabIndex = 1939
        Me.lblHeaderGyomu4.Text = "(4)業務用資産の取得に係る課税仕入高"
        '
        'lblKazeiShiireKingaku8No
        '
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku8No.Appearance = Appearance140
        Me.lblKazeiShiireKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku8No.Location = New System.Drawing.Point(396, 119)
        Me.lblKazeiShiireKingaku8No.Name = "lblKazeiShiireKingaku8No"
        Me.lblKazeiShiireKingaku8No.Size = New System.Drawing.Size(17, 36)
        Me.lblKazeiShiireKingaku8No.TabIndex = 33
        Me.lblKazeiShiireKingaku8No.Text = "⑧"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(559, 9)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(571, 1)
        Me.JalnorexLine44.TabIndex = 1938
        Me.JalnorexLine44.TabStop = False
        '
        'txtKazeiShiireKingaku7
        '
        Me.txtKazeiShiireKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtKazeiShiireKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku7.Location = New System.Drawing.Point(418, 82)
        Me.txtKazeiShiireKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku7.Name = "txtKazeiShiireKingaku7"
        Me.txtKazeiShiireKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku7.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku7.TabIndex = 31
        Me.txtKazeiShiireKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiShiireKingaku7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku8
        '
        Me.txtKazeiShiireKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtKazeiShiireKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKingaku8.Location = New System.Drawing.Point(418, 123)
        Me.txtKazeiShiireKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku8.Name = "txtKazeiShiireKingaku8"
        Me.txtKazeiShiireKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku8.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku8.TabIndex = 36
        Me.txtKazeiShiireKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiShiireKingaku8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku9
        '
        Me.txtKazeiShiireKingaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtKazeiShiireKingaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9.Location = New System.Drawing.Point(418, 164)
        Me.txtKazeiShiireKingaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9.Name = "txtKazeiShiireKingaku9"
        Me.txtKazeiShiireKingaku9.ReadOnly = True
        Me.txtKazeiShiireKingaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku9.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9.TabIndex = 41
        Me.txtKazeiShiireKingaku9.TabStop = False
        Me.txtKazeiShiireKingaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiShiireKingaku9.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiShiireKingaku7
        '
        Appearance132.TextHAlignAsString = "Left"
        Appearance132.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku7.Appearance = Appearance132
        Me.lblKazeiShiireKingaku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku7.Location = New System.Drawing.Point(17, 74)
        Me.lblKazeiShiireKingaku7.Name = "lblKazeiShiireKingaku7"
        Me.lblKazeiShiireKingaku7.Size = New System.Drawing.Size(305, 42)
        Me.lblKazeiShiireKingaku7.TabIndex = 1780
        Me.lblKazeiShiireKingaku7.Text = "業務用固定資産等の取得費"
        '
        'lblKazeiShiireKingaku8
        '
        Appearance156.TextHAlignAsString = "Left"
        Appearance156.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku8.Appearance = Appearance156
        Me.lblKazeiShiireKingaku8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku8.Location = New System.Drawing.Point(17, 115)
        Me.lblKazeiShiireKingaku8.Name = "lblKazeiShiireKingaku8"
        Me.lblKazeiShiireKingaku8.Size = New System.Drawing.Size(305, 42)
        Me.lblKazeiShiireKingaku8.TabIndex = 1780
        Me.lblKazeiShiireKingaku8.Text = "⑦のうち、課税仕入れにならないもの"
        '
        'lblKazeiShiireKingaku9
        '
        Appearance174.TextHAlignAsString = "Left"
        Appearance174.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku9.Appearance = Appearance174
        Me.lblKazeiShiireKingaku9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku9.Location = New System.Drawing.Point(17, 156)
        Me.lblKazeiShiireKingaku9.Name = "lblKazeiShiireKingaku9"
        Me.lblKazeiShiireKingaku9.Size = New System.Drawing.Size(313, 41)
        Me.lblKazeiShiireKingaku9.TabIndex = 1780
        Me.lblKazeiShiireKingaku9.Text = "差引課税仕入高（⑦－⑧）"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(558, 9)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine35.TabIndex = 1916
        Me.JalnorexLine35.TabStop = False
        '
        'lblHeaderKingaku4
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblHeaderKingaku4.Appearance = Appearance35
        Me.lblHeaderKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingaku4.JustifyFull = True
        Me.lblHeaderKingaku4.JustifyPaddingLeft = 40
        Me.lblHeaderKingaku4.JustifyPaddingRight = 40
        Me.lblHeaderKingaku4.Location = New System.Drawing.Point(394, 0)
        Me.lblHeaderKingaku4.Name = "lblHeaderKingaku4"
        Me.lblHeaderKingaku4.Size = New System.Drawing.Size(165, 75)
        Me.lblHeaderKingaku4.TabIndex = 1913
        Me.lblHeaderKingaku4.Text = "金額"
        '
        'lblFGx4
        '
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Bottom"
        Me.lblFGx4.Appearance = Appearance55
        Me.lblFGx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFGx4.Location = New System.Drawing.Point(847, 11)
        Me.lblFGx4.Name = "lblFGx4"
        Me.lblFGx4.Size = New System.Drawing.Size(284, 20)
        Me.lblFGx4.TabIndex = 2022
        Me.lblFGx4.Text = "うち標準税率7.8%適用分"
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.lblFx1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2G)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1G)
        Me.pnlInput1.Controls.Add(Me.lblYen5)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine19)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine6)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput1.Controls.Add(Me.lblYen4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput1.Controls.Add(Me.lblFGx1)
        Me.pnlInput1.Controls.Add(Me.lblDEx1)
        Me.pnlInput1.Controls.Add(Me.lblGx1x1)
        Me.pnlInput1.Controls.Add(Me.lblGx1x2)
        Me.pnlInput1.Controls.Add(Me.lblEx1x2)
        Me.pnlInput1.Controls.Add(Me.lblEx1x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine89)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine98)
        Me.pnlInput1.Controls.Add(Me.lblDx1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku1No)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku2No)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1)
        Me.pnlInput1.Controls.Add(Me.lblYen1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2)
        Me.pnlInput1.Controls.Add(Me.lblYen2)
        Me.pnlInput1.Controls.Add(Me.lblYen3)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1D)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2D)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1E)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2E)
        Me.pnlInput1.Controls.Add(Me.lblHeaderJigyo1)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput1.Controls.Add(Me.lblHeaderKingaku1)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku2F)
        Me.pnlInput1.Controls.Add(Me.txtKazeiShiireKingaku1F)
        Me.pnlInput1.Controls.Add(Me.lblKazeiShiireKingaku2)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(1132, 157)
        Me.pnlInput1.TabIndex = 0
        '
        'lblFx1
        '
        Appearance154.TextHAlignAsString = "Center"
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblFx1.Appearance = Appearance154
        Me.lblFx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFx1.Location = New System.Drawing.Point(847, 34)
        Me.lblFx1.Name = "lblFx1"
        Me.lblFx1.Size = New System.Drawing.Size(139, 38)
        Me.lblFx1.TabIndex = 1995
        Me.lblFx1.Text = "課税仕入高"
        '
        'txtKazeiShiireKingaku2G
        '
        Me.txtKazeiShiireKingaku2G.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku2G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku2G.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtKazeiShiireKingaku2G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku2G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku2G.Location = New System.Drawing.Point(990, 123)
        Me.txtKazeiShiireKingaku2G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku2G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku2G.Name = "txtKazeiShiireKingaku2G"
        Me.txtKazeiShiireKingaku2G.ReadOnly = True
        Me.txtKazeiShiireKingaku2G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku2G.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku2G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku2G.TabIndex = 9
        Me.txtKazeiShiireKingaku2G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiShiireKingaku2G.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKazeiShiireKingaku1G
        '
        Me.txtKazeiShiireKingaku1G.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiShiireKingaku1G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku1G.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtKazeiShiireKingaku1G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1G.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku1G.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku1G.Location = New System.Drawing.Point(990, 88)
        Me.txtKazeiShiireKingaku1G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku1G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku1G.Name = "txtKazeiShiireKingaku1G"
        Me.txtKazeiShiireKingaku1G.ReadOnly = True
        Me.txtKazeiShiireKingaku1G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.Nothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku1G.Size = New System.Drawing.Size(137, 25)
        Me.txtKazeiShiireKingaku1G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku1G.TabIndex = 4
        Me.txtKazeiShiireKingaku1G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiShiireKingaku1G.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblYen5
        '
        Me.lblYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(1114, 76)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(13, 11)
        Me.lblYen5.TabIndex = 1992
        Me.lblYen5.Text = "円"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(987, 32)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine19.TabIndex = 1991
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(559, 32)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(571, 1)
        Me.JalnorexLine14.TabIndex = 1784
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 114)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1132, 1)
        Me.JalnorexLine6.TabIndex = 1875
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1132, 2)
        Me.JalnorexLine32.TabIndex = 1786
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(845, 10)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine28.TabIndex = 1954
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(702, 32)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine39.TabIndex = 1922
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(558, 9)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine29.TabIndex = 1955
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine56.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(1130, 2)
        Me.JalnorexLine56.Name = "JalnorexLine56"
    End Sub

End Class
