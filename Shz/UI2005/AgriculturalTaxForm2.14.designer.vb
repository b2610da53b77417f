Partial Class frmShzVR060KazeiNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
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
        '
        'txtNogyoKazei3C
        '
        Me.txtNogyoKazei3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3C.Name = "txtNogyoKazei3C"
        Me.txtNogyoKazei3C.ReadOnly = True
        Me.txtNogyoKazei3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei3C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3C.TabIndex = 16
        Me.txtNogyoKazei3C.TabStop = false
        Me.txtNogyoKazei3C.TextHAlign = CType(1,GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei3C.TextVAlign = CType(2,GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei3C.Value = Nothing
        '
        'txtNogyoKazei3B
        '
        Me.txtNogyoKazei3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3B.ClearAction = CType(1,GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei3B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3B.Location = New System.Drawing.Point(319, 202)
        Me.txtNogyoKazei3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3B.Name = "txtNogyoKazei3B"
        Me.txtNogyoKazei3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei3B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3B.TabIndex = 15
        Me.txtNogyoKazei3B.TextHAlign = CType(1,GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei3B.TextVAlign = CType(2,GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei3B.Value = Nothing
        '
        'txtNogyoKazei3A
        '
        Me.txtNogyoKazei3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei3A.ClearAction = CType(1,GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei3A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei3A.Location = New System.Drawing.Point(176, 202)
        Me.txtNogyoKazei3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei3A.Name = "txtNogyoKazei3A"
        Me.txtNogyoKazei3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei3A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei3A.TabIndex = 14
        Me.txtNogyoKazei3A.TextHAlign = CType(1,GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei3A.TextVAlign = CType(2,GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei3A.Value = Nothing
        '
        'JalnorexLine229
        '
        Me.JalnorexLine229.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine229.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TwoLine
        Me.JalnorexLine229.Location = New System.Drawing.Point(317, 112)
        Me.JalnorexLine229.Name = "JalnorexLine229"
        Me.JalnorexLine229.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine229.TabIndex = 945
        Me.JalnorexLine229.TabStop = false
        '
        'txtNogyoKazei1D
        '
        Me.txtNogyoKazei1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1D.ClearAction = CType(1,GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei1D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1D.Location = New System.Drawing.Point(606, 86)
        Me.txtNogyoKazei1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1D.Name = "txtNogyoKazei1D"
        Me.txtNogyoKazei1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei1D.Size = New System.Drawing.Size(137, 24)
        Me.txtNogyoKazei1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1D.TabIndex = 3
        Me.txtNogyoKazei1D.TextHAlign = CType(1,GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei1D.TextVAlign = CType(2,GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei1D.Value = Nothing
        '
        'txtNogyoKazei1C
        '
        Me.txtNogyoKazei1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNogyoKazei1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1C.ClearAction = CType(1,GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNogyoKazei1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei1C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei1C.Location = New System.Drawing.Point(462, 86)
        Me.txtNogyoKazei1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1C.Name = "txtNogyoKazei1C"
        Me.txtNogyoKazei1C.ReadOnly = true
        Me.txtNogyoKazei1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei1C.Size = New System.Drawing.Size(139, 24)
        Me.txtNogyoKazei1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1C.TabIndex = 2
        Me.txtNogyoKazei1C.TabStop = false
        Me.txtNogyoKazei1C.TextHAlign = CType(1,GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei1C.TextVAlign = CType(2,GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei1C.Value = Nothing
        '
        'txtNogyoKazei1B
        '
        Me.txtNogyoKazei1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1B.ClearAction = CType(1,GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1B.Location = New System.Drawing.Point(319, 86)
        Me.txtNogyoKazei1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1B.Name = "txtNogyoKazei1B"
        Me.txtNogyoKazei1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei1B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1B.TabIndex = 1
        Me.txtNogyoKazei1B.TextHAlign = CType(1,GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei1B.TextVAlign = CType(2,GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei1B.Value = Nothing
        '
        'txtNogyoKazei2KajiA
        '
        Me.txtNogyoKazei2KajiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2KajiA.ClearAction = CType(1,GrapeCity.Win.Input.ClearAction)
        Me.txtNogyoKazei2KajiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2KajiA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei2KajiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtNogyoKazei2KajiA.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2KajiA.Location = New System.Drawing.Point(176, 120)
        Me.txtNogyoKazei2KajiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2KajiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2KajiA.Name = "txtNogyoKazei2KajiA"
        Me.txtNogyoKazei2KajiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
        Me.txtNogyoKazei2KajiA.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei2KajiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, CType(0,GrapeCity.Win.Input.ButtonPosition), false, CType(0,GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei2KajiA.TabIndex = 5
        Me.txtNogyoKazei2KajiA.TextHAlign = CType(1,GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNogyoKazei2KajiA.TextVAlign = CType(2,GrapeCity.Win.Input.AlignVertical)
        Me.txtNogyoKazei2KajiA.Value = Nothing
        '
        'lblNogyoKazei6x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei6x2.Appearance = Appearance1
        Me.lblNogyoKazei6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNogyoKazei6x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNogyoKazei6x2.Location = New System.Drawing.Point(152, 358)
        Me.lblNogyoKazei6x2.Name = "lblNogyoKazei6x2"
        Me.lblNogyoKazei6x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei6x2.TabIndex = 943
        Me.lblNogyoKazei6x2.Text = "⑥"
        '
        'lblNogyoKazei5x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei5x2.Appearance = Appearance2
        Me.lblNogyoKazei5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNogyoKazei5x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNogyoKazei5x2.Location = New System.Drawing.Point(152, 317)
        Me.lblNogyoKazei5x2.Name = "lblNogyoKazei5x2"
        Me.lblNogyoKazei5x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei5x2.TabIndex = 942
        Me.lblNogyoKazei5x2.Text = "⑤"
        '
        'lblNogyoKazei4x2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei4x2.Appearance = Appearance3
        Me.lblNogyoKazei4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNogyoKazei4x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNogyoKazei4x2.Location = New System.Drawing.Point(152, 276)
        Me.lblNogyoKazei4x2.Name = "lblNogyoKazei4x2"
        Me.lblNogyoKazei4x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei4x2.TabIndex = 941
        Me.lblNogyoKazei4x2.Text = "④"
        '
        'lblNogyoKazei3x2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei3x2.Appearance = Appearance4
        Me.lblNogyoKazei3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNogyoKazei3x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNogyoKazei3x2.Location = New System.Drawing.Point(152, 194)
        Me.lblNogyoKazei3x2.Name = "lblNogyoKazei3x2"
        Me.lblNogyoKazei3x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei3x2.TabIndex = 940
        Me.lblNogyoKazei3x2.Text = "③"
        '
        'lblNogyoKazei5x1
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei5x1.Appearance = Appearance5
        Me.lblNogyoKazei5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNogyoKazei5x1.JustifyFull = true
        Me.lblNogyoKazei5x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei5x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei5x1.Location = New System.Drawing.Point(112, 317)
        Me.lblNogyoKazei5x1.Name = "lblNogyoKazei5x1"
        Me.lblNogyoKazei5x1.Size = New System.Drawing.Size(39, 40)
        Me.lblNogyoKazei5x1.TabIndex = 938
        Me.lblNogyoKazei5x1.Text = "期首"
        '
        'lblNogyoKazei7x1
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei7x1.Appearance = Appearance6
        Me.lblNogyoKazei7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNogyoKazei7x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei7x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei7x1.Location = New System.Drawing.Point(28, 399)
        Me.lblNogyoKazei7x1.Name = "lblNogyoKazei7x1"
        Me.lblNogyoKazei7x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei7x1.TabIndex = 937
        Me.lblNogyoKazei7x1.Text = "計"
        '
        'JalnorexLine230
        '
        Me.JalnorexLine230.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OneLine
        Me.JalnorexLine230.Location = New System.Drawing.Point(111, 357)
        Me.JalnorexLine230.Name = "JalnorexLine230"
        Me.JalnorexLine230.Size = New System.Drawing.Size(1066, 1)
        Me.JalnorexLine230.TabIndex = 934
        Me.JalnorexLine230.TabStop = false
        '
        'JalnorexLine231
        '
        Me.JalnorexLine231.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OneLine
        Me.JalnorexLine231.Location = New System.Drawing.Point(27, 398)
        Me.JalnorexLine231.Name = "JalnorexLine231"
        Me.JalnorexLine231.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine231.TabIndex = 933
        Me.JalnorexLine231.TabStop = false
        '
        'JalnorexLine232
        '
        Me.JalnorexLine232.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OneLine
        Me.JalnorexLine232.Location = New System.Drawing.Point(27, 316)
        Me.JalnorexLine232.Name = "JalnorexLine232"
        Me.JalnorexLine232.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine232.TabIndex = 932
        Me.JalnorexLine232.TabStop = false
        '
        'JalnorexLine233
        '
        Me.JalnorexLine233.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OneLine
        Me.JalnorexLine233.Location = New System.Drawing.Point(27, 234)
        Me.JalnorexLine233.Name = "JalnorexLine233"
        Me.JalnorexLine233.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine233.TabIndex = 931
        Me.JalnorexLine233.TabStop = false
        '
        'JalnorexLine234
        '
        Me.JalnorexLine234.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OneLine
        Me.JalnorexLine234.Location = New System.Drawing.Point(27, 152)
        Me.JalnorexLine234.Name = "JalnorexLine234"
        Me.JalnorexLine234.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine234.TabIndex = 930
        Me.JalnorexLine234.TabStop = false
        '
        'lblYenE
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblYenE.Appearance = Appearance7
        Me.lblYenE.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblYenE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblYenE.Location = New System.Drawing.Point(871, 73)
        Me.lblYenE.Name = "lblYenE"
        Me.lblYenE.Size = New System.Drawing.Size(16, 15)
        Me.lblYenE.TabIndex = 915
        Me.lblYenE.Text = "円"
        '
        'lblYenD
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblYenD.Appearance = Appearance8
        Me.lblYenD.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblYenD.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblYenD.Location = New System.Drawing.Point(728, 73)
        Me.lblYenD.Name = "lblYenD"
        Me.lblYenD.Size = New System.Drawing.Size(16, 15)
        Me.lblYenD.TabIndex = 914
        Me.lblYenD.Text = "円"
        '
        'lblYenC
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblYenC.Appearance = Appearance9
        Me.lblYenC.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblYenC.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblYenC.Location = New System.Drawing.Point(585, 73)
        Me.lblYenC.Name = "lblYenC"
        Me.lblYenC.Size = New System.Drawing.Size(16, 15)
        Me.lblYenC.TabIndex = 913
        Me.lblYenC.Text = "円"
        '
        'lblYenB
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblYenB.Appearance = Appearance10
        Me.lblYenB.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblYenB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblYenB.Location = New System.Drawing.Point(442, 73)
        Me.lblYenB.Name = "lblYenB"
        Me.lblYenB.Size = New System.Drawing.Size(16, 15)
        Me.lblYenB.TabIndex = 912
        Me.lblYenB.Text = "円"
        '
        'lblYenA
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblYenA.Appearance = Appearance11
        Me.lblYenA.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblYenA.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblYenA.Location = New System.Drawing.Point(298, 73)
        Me.lblYenA.Name = "lblYenA"
        Me.lblYenA.Size = New System.Drawing.Size(16, 15)
        Me.lblYenA.TabIndex = 911
        Me.lblYenA.Text = "円"
        '
        'JalnorexLine235
        '
        Me.JalnorexLine235.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDashLine
        Me.JalnorexLine235.Location = New System.Drawing.Point(745, 10)
        Me.JalnorexLine235.Name = "JalnorexLine235"
        Me.JalnorexLine235.Size = New System.Drawing.Size(1, 430)
        Me.JalnorexLine235.TabIndex = 904
        Me.JalnorexLine235.TabStop = false
        '
        'JalnorexLine236
        '
        Me.JalnorexLine236.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDashLine
        Me.JalnorexLine236.Location = New System.Drawing.Point(603, 10)
        Me.JalnorexLine236.Name = "JalnorexLine236"
        Me.JalnorexLine236.Size = New System.Drawing.Size(1, 430)
        Me.JalnorexLine236.TabIndex = 903
        Me.JalnorexLine236.TabStop = false
        '
        'JalnorexLine238
        '
        Me.JalnorexLine238.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDashLine
        Me.JalnorexLine238.Location = New System.Drawing.Point(27, 72)
        Me.JalnorexLine238.Name = "JalnorexLine238"
        Me.JalnorexLine238.Size = New System.Drawing.Size(1, 368)
        Me.JalnorexLine238.TabIndex = 899
        Me.JalnorexLine238.TabStop = false
        '
        'lblshunyuKingaku
        '
        Me.lblshunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblshunyuKingaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblshunyuKingaku.IsVertical = true
        Me.lblshunyuKingaku.Location = New System.Drawing.Point(5, 74)
        Me.lblshunyuKingaku.Name = "lblshunyuKingaku"
        Me.lblshunyuKingaku.Size = New System.Drawing.Size(23, 363)
        Me.lblshunyuKingaku.TabIndex = 898
        Me.lblshunyuKingaku.TabStop = false
        Me.lblshunyuKingaku.Text = "収　　　　入　　　　金　　　　額"
        Me.lblshunyuKingaku.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNogyoKazei1x2
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei1x2.Appearance = Appearance12
        Me.lblNogyoKazei1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNogyoKazei1x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblNogyoKazei1x2.Location = New System.Drawing.Point(152, 72)
        Me.lblNogyoKazei1x2.Name = "lblNogyoKazei1x2"
        Me.lblNogyoKazei1x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei1x2.TabIndex = 73
        Me.lblNogyoKazei1x2.Text = "①"
        '
        'JalnorexLine241
        '
        Me.JalnorexLine241.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDashLine
        Me.JalnorexLine241.LineWidth = 2
        Me.JalnorexLine241.Location = New System.Drawing.Point(1175, 0)
        Me.JalnorexLine241.Name = "JalnorexLine241"
        Me.JalnorexLine241.Size = New System.Drawing.Size(2, 441)
        Me.JalnorexLine241.TabIndex = 70
        Me.JalnorexLine241.TabStop = false
        '
        'JalnorexLine242
        '
        Me.JalnorexLine242.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine242.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalDashLine
        Me.JalnorexLine242.LineWidth = 2
        Me.JalnorexLine242.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine242.Name = "JalnorexLine242"
        Me.JalnorexLine242.Size = New System.Drawing.Size(2, 441)
        Me.JalnorexLine242.TabIndex = 69
        Me.JalnorexLine242.TabStop = false
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TwoLine
        Me.JalnorexLine129.Location = New System.Drawing.Point(744, 11)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(144, 42)
        Me.JalnorexLine129.TabIndex = 1351
        Me.JalnorexLine129.TabStop = false
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.JalnorexLine126.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TwoLine
        Me.JalnorexLine126.Location = New System.Drawing.Point(1031, 11)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(144, 42)
        Me.JalnorexLine126.TabIndex = 1352
        Me.JalnorexLine126.TabStop = false
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OneLine
        Me.JalnorexLine2.Location = New System.Drawing.Point(27, 828)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1149, 1)
        Me.JalnorexLine2.TabIndex = 2002
        Me.JalnorexLine2.TabStop = false
        '
        'lblInput2Gx1
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblInput2Gx1.Appearance = Appearance13
        Me.lblInput2Gx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblInput2Gx1.JustifyFull = true
        Me.lblInput2Gx1.Location = New System.Drawing.Point(1035, 41)
        Me.lblInput2Gx1.Name = "lblInput2Gx1"
        Me.lblInput2Gx1.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Gx1.TabIndex = 2003
        Me.lblInput2Gx1.Text = "経過措置(8割控除)の"
        '
        'lblInput2Gx3
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblInput2Gx3.Appearance = Appearance14
        Me.lblInput2Gx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblInput2Gx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblInput2Gx3.Location = New System.Drawing.Point(1034, 74)
        Me.lblInput2Gx3.Name = "lblInput2Gx3"
        Me.lblInput2Gx3.Size = New System.Drawing.Size(137, 16)
        Me.lblInput2Gx3.TabIndex = 2005
        Me.lblInput2Gx3.Text = "Ｇ"
        '
        'lblInput2Gx2
        '
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblInput2Gx2.Appearance = Appearance15
        Me.lblInput2Gx2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblInput2Gx2.JustifyFull = true
        Me.lblInput2Gx2.Location = New System.Drawing.Point(1035, 57)
        Me.lblInput2Gx2.Name = "lblInput2Gx2"
        Me.lblInput2Gx2.Size = New System.Drawing.Size(140, 23)
        Me.lblInput2Gx2.TabIndex = 2004
        Me.lblInput2Gx2.Text = "適用を受ける課税仕入高"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.OneLine
        Me.JalnorexLine5.Location = New System.Drawing.Point(604, 32)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(573, 1)
        Me.JalnorexLine5.TabIndex = 1346
        Me.JalnorexLine5.TabStop = false
        '
        'pnlInput2
        '
        Me.pnlInput2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.pnlInput2.Controls.Add(Me.JalnorexLine107)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine45)
        Me.pnlInput2.Controls.Add(Me.lblInput2Gx3)
        Me.pnlInput2.Controls.Add(Me.lblInput2Ex3)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine55)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine56)
        Me.pnlInput2.Controls.Add(Me.JalnorexLine13)
    End Sub

End Class
