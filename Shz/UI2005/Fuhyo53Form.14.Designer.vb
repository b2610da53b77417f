Partial Class frmShzVR030Fuhyo53
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo5_3Kingaku12x2
        '
        Me.lblFhyo5_3Kingaku12x2.Name = "lblFhyo5_3Kingaku12x2"
        Me.lblFhyo5_3Kingaku12x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku12x2.TabIndex = 1787
        Me.lblFhyo5_3Kingaku12x2.Text = "（不動産業）"
        '
        'lblFhyo5_3Kingaku12x1
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku12x1.Appearance = Appearance55
        Me.lblFhyo5_3Kingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku12x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku12x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku12x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku12x1.Location = New System.Drawing.Point(25, 289)
        Me.lblFhyo5_3Kingaku12x1.Name = "lblFhyo5_3Kingaku12x1"
        Me.lblFhyo5_3Kingaku12x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku12x1.TabIndex = 1786
        Me.lblFhyo5_3Kingaku12x1.Text = "第六種事業"
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine109.Location = New System.Drawing.Point(24, 288)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine109.TabIndex = 1785
        Me.JalnorexLine109.TabStop = False
        '
        'lblSub3x1Yen3
        '
        Me.lblSub3x1Yen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1Yen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1Yen3.Location = New System.Drawing.Point(751, 45)
        Me.lblSub3x1Yen3.Name = "lblSub3x1Yen3"
        Me.lblSub3x1Yen3.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x1Yen3.TabIndex = 1784
        Me.lblSub3x1Yen3.Text = "円"
        '
        'lblSub3x1Yen2
        '
        Me.lblSub3x1Yen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1Yen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1Yen2.Location = New System.Drawing.Point(592, 45)
        Me.lblSub3x1Yen2.Name = "lblSub3x1Yen2"
        Me.lblSub3x1Yen2.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x1Yen2.TabIndex = 1783
        Me.lblSub3x1Yen2.Text = "円"
        '
        'lblSub3x1Yen1
        '
        Me.lblSub3x1Yen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1Yen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1Yen1.Location = New System.Drawing.Point(377, 45)
        Me.lblSub3x1Yen1.Name = "lblSub3x1Yen1"
        Me.lblSub3x1Yen1.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x1Yen1.TabIndex = 1782
        Me.lblSub3x1Yen1.Text = "円"
        '
        'lblSub3x1ZeiritsuC5
        '
        Me.lblSub3x1ZeiritsuC5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1ZeiritsuC5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x1ZeiritsuC5.Location = New System.Drawing.Point(804, 70)
        Me.lblSub3x1ZeiritsuC5.Name = "lblSub3x1ZeiritsuC5"
        Me.lblSub3x1ZeiritsuC5.Size = New System.Drawing.Size(16, 8)
        Me.lblSub3x1ZeiritsuC5.TabIndex = 564
        Me.lblSub3x1ZeiritsuC5.Text = "％"
        '
        'txtFhyo5_3Kingaku11B
        '
        Me.txtFhyo5_3Kingaku11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku11B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku11B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku11B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku11B.Location = New System.Drawing.Point(430, 255)
        Me.txtFhyo5_3Kingaku11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku11B.Name = "txtFhyo5_3Kingaku11B"
        Me.txtFhyo5_3Kingaku11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku11B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku11B.TabIndex = 55
        Me.txtFhyo5_3Kingaku11B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku11B.Value = Nothing
        '
        'txtFhyo5_3Kingaku11A
        '
        Me.txtFhyo5_3Kingaku11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku11A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku11A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku11A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku11A.Location = New System.Drawing.Point(209, 255)
        Me.txtFhyo5_3Kingaku11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku11A.Name = "txtFhyo5_3Kingaku11A"
        Me.txtFhyo5_3Kingaku11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku11A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku11A.TabIndex = 54
        Me.txtFhyo5_3Kingaku11A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku11A.Value = Nothing
        '
        'txtFhyo5_3Kingaku10B
        '
        Me.txtFhyo5_3Kingaku10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku10B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku10B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku10B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku10B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku10B.Location = New System.Drawing.Point(430, 214)
        Me.txtFhyo5_3Kingaku10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku10B.Name = "txtFhyo5_3Kingaku10B"
        Me.txtFhyo5_3Kingaku10B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku10B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku10B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku10B.TabIndex = 50
        Me.txtFhyo5_3Kingaku10B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku10B.Value = Nothing
        '
        'txtFhyo5_3Kingaku10A
        '
        Me.txtFhyo5_3Kingaku10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku10A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku10A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku10A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku10A.Location = New System.Drawing.Point(209, 214)
        Me.txtFhyo5_3Kingaku10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku10A.Name = "txtFhyo5_3Kingaku10A"
        Me.txtFhyo5_3Kingaku10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku10A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku10A.TabIndex = 49
        Me.txtFhyo5_3Kingaku10A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku10A.Value = Nothing
        '
        'txtFhyo5_3Kingaku9B
        '
        Me.txtFhyo5_3Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku9B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku9B.Location = New System.Drawing.Point(430, 173)
        Me.txtFhyo5_3Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku9B.Name = "txtFhyo5_3Kingaku9B"
        Me.txtFhyo5_3Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku9B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku9B.TabIndex = 45
        Me.txtFhyo5_3Kingaku9B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku9B.Value = Nothing
        '
        'txtFhyo5_3Kingaku9A
        '
        Me.txtFhyo5_3Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku9A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku9A.Location = New System.Drawing.Point(209, 173)
        Me.txtFhyo5_3Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku9A.Name = "txtFhyo5_3Kingaku9A"
        Me.txtFhyo5_3Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku9A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_3Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku9A.TabIndex = 44
        Me.txtFhyo5_3Kingaku9A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku9A.Value = Nothing
        '
        'txtFhyo5_3Kingaku11CWariai
        '
        Me.txtFhyo5_3Kingaku11CWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku11CWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku11CWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku11CWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku11CWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku11CWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku11CWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku11CWariai.Location = New System.Drawing.Point(769, 255)
        Me.txtFhyo5_3Kingaku11CWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_3Kingaku11CWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku11CWariai.Name = "txtFhyo5_3Kingaku11CWariai"
        Me.txtFhyo5_3Kingaku11CWariai.ReadOnly = True
        Me.txtFhyo5_3Kingaku11CWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku11CWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_3Kingaku11CWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku11CWariai.TabIndex = 57
        Me.txtFhyo5_3Kingaku11CWariai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku11CWariai.Value = Nothing
        '
        'txtFhyo5_3Kingaku10CWariai
        '
        Me.txtFhyo5_3Kingaku10CWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku10CWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku10CWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku10CWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku10CWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku10CWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku10CWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku10CWariai.Location = New System.Drawing.Point(769, 214)
        Me.txtFhyo5_3Kingaku10CWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_3Kingaku10CWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku10CWariai.Name = "txtFhyo5_3Kingaku10CWariai"
        Me.txtFhyo5_3Kingaku10CWariai.ReadOnly = True
        Me.txtFhyo5_3Kingaku10CWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku10CWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_3Kingaku10CWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku10CWariai.TabIndex = 52
        Me.txtFhyo5_3Kingaku10CWariai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku10CWariai.Value = Nothing
        '
        'txtFhyo5_3Kingaku9CWariai
        '
        Me.txtFhyo5_3Kingaku9CWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku9CWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku9CWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku9CWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku9CWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku9CWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku9CWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku9CWariai.Location = New System.Drawing.Point(769, 173)
        Me.txtFhyo5_3Kingaku9CWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_3Kingaku9CWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku9CWariai.Name = "txtFhyo5_3Kingaku9CWariai"
        Me.txtFhyo5_3Kingaku9CWariai.ReadOnly = True
        Me.txtFhyo5_3Kingaku9CWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku9CWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_3Kingaku9CWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku9CWariai.TabIndex = 47
        Me.txtFhyo5_3Kingaku9CWariai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku9CWariai.Value = Nothing
        '
        'txtFhyo5_3Kingaku8CWariai
        '
        Me.txtFhyo5_3Kingaku8CWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku8CWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku8CWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku8CWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku8CWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku8CWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku8CWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku8CWariai.Location = New System.Drawing.Point(769, 132)
        Me.txtFhyo5_3Kingaku8CWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_3Kingaku8CWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku8CWariai.Name = "txtFhyo5_3Kingaku8CWariai"
        Me.txtFhyo5_3Kingaku8CWariai.ReadOnly = True
        Me.txtFhyo5_3Kingaku8CWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku8CWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_3Kingaku8CWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku8CWariai.TabIndex = 42
        Me.txtFhyo5_3Kingaku8CWariai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku8CWariai.Value = Nothing
        '
        'lblSub3x1ZeiritsuC3
        '
        Me.lblSub3x1ZeiritsuC3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x1ZeiritsuC3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblSub3x1ZeiritsuC3.Location = New System.Drawing.Point(767, 44)
        Me.lblSub3x1ZeiritsuC3.Name = "lblSub3x1ZeiritsuC3"
        Me.lblSub3x1ZeiritsuC3.Size = New System.Drawing.Size(36, 20)
        Me.lblSub3x1ZeiritsuC3.TabIndex = 18
        Me.lblSub3x1ZeiritsuC3.Text = "売上"
        '
        'txtFhyo5_3Kingaku7CWariai
        '
        Me.txtFhyo5_3Kingaku7CWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku7CWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku7CWariai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_3Kingaku7CWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku7CWariai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku7CWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku7CWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_3Kingaku7CWariai.Location = New System.Drawing.Point(769, 91)
        Me.txtFhyo5_3Kingaku7CWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_3Kingaku7CWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku7CWariai.Name = "txtFhyo5_3Kingaku7CWariai"
        Me.txtFhyo5_3Kingaku7CWariai.ReadOnly = True
        Me.txtFhyo5_3Kingaku7CWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku7CWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_3Kingaku7CWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku7CWariai.TabIndex = 37
        Me.txtFhyo5_3Kingaku7CWariai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_3Kingaku7CWariai.Value = Nothing
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(766, 43)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 287)
        Me.JalnorexLine40.TabIndex = 108
        Me.JalnorexLine40.TabStop = False
        '
        'lblFhyo5_3Kingaku11x1
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku11x1.Appearance = Appearance56
        Me.lblFhyo5_3Kingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku11x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku11x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku11x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku11x1.Location = New System.Drawing.Point(25, 248)
        Me.lblFhyo5_3Kingaku11x1.Name = "lblFhyo5_3Kingaku11x1"
        Me.lblFhyo5_3Kingaku11x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku11x1.TabIndex = 51
        Me.lblFhyo5_3Kingaku11x1.Text = "第五種事業"
        '
        'lblFhyo5_3Kingaku11x2
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku11x2.Appearance = Appearance57
        Me.lblFhyo5_3Kingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku11x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku11x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku11x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku11x2.Location = New System.Drawing.Point(25, 266)
        Me.lblFhyo5_3Kingaku11x2.Name = "lblFhyo5_3Kingaku11x2"
        Me.lblFhyo5_3Kingaku11x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_3Kingaku11x2.TabIndex = 52
        Me.lblFhyo5_3Kingaku11x2.Text = "（サービス業等）"
        '
        'lblFhyo5_3Kingaku11No
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku11No.Appearance = Appearance58
        Me.lblFhyo5_3Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku11No.Location = New System.Drawing.Point(158, 248)
        Me.lblFhyo5_3Kingaku11No.Name = "lblFhyo5_3Kingaku11No"
        Me.lblFhyo5_3Kingaku11No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo5_3Kingaku11No.TabIndex = 53
        Me.lblFhyo5_3Kingaku11No.Text = "⑪"
        '
        'lblFhyo5_3Kingaku10x1
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku10x1.Appearance = Appearance59
        Me.lblFhyo5_3Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku10x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku10x1.JustifyPaddingLeft = 1
    End Sub

End Class
