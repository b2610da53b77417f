Partial Class frmShz10PerFuhyo12
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'txtFhyo1_2Kingaku6A
        '
        Me.txtFhyo1_2Kingaku6A.Location = New System.Drawing.Point(181, 374)
        Me.txtFhyo1_2Kingaku6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku6A.Name = "txtFhyo1_2Kingaku6A"
        Me.txtFhyo1_2Kingaku6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku6A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku6A.TabIndex = 32
        Me.txtFhyo1_2Kingaku6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku6A.Value = Nothing
        '
        'lblFhyo1_2Kingaku7No
        '
        appearance95.TextHAlignAsString = "Center"
        appearance95.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku7No.Appearance = appearance95
        Me.lblFhyo1_2Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku7No.Location = New System.Drawing.Point(158, 408)
        Me.lblFhyo1_2Kingaku7No.Name = "lblFhyo1_2Kingaku7No"
        Me.lblFhyo1_2Kingaku7No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_2Kingaku7No.TabIndex = 885
        Me.lblFhyo1_2Kingaku7No.Text = "⑦"
        '
        'lblFhyo1_2Kingaku7x2
        '
        appearance96.TextHAlignAsString = "Center"
        appearance96.TextVAlignAsString = "Top"
        Me.lblFhyo1_2Kingaku7x2.Appearance = appearance96
        Me.lblFhyo1_2Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku7x2.JustifyFull = True
        Me.lblFhyo1_2Kingaku7x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku7x2.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku7x2.Location = New System.Drawing.Point(48, 428)
        Me.lblFhyo1_2Kingaku7x2.Name = "lblFhyo1_2Kingaku7x2"
        Me.lblFhyo1_2Kingaku7x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_2Kingaku7x2.TabIndex = 884
        Me.lblFhyo1_2Kingaku7x2.Text = "（④＋⑤＋⑥）"
        '
        'lblFhyo1_2Kingaku7x1
        '
        appearance97.TextHAlignAsString = "Center"
        appearance97.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_2Kingaku7x1.Appearance = appearance97
        Me.lblFhyo1_2Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku7x1.JustifyFull = True
        Me.lblFhyo1_2Kingaku7x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku7x1.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku7x1.Location = New System.Drawing.Point(48, 408)
        Me.lblFhyo1_2Kingaku7x1.Name = "lblFhyo1_2Kingaku7x1"
        Me.lblFhyo1_2Kingaku7x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_2Kingaku7x1.TabIndex = 883
        Me.lblFhyo1_2Kingaku7x1.Text = "控除税額小計"
        '
        'lblFhyo1_2Kingaku6No
        '
        appearance98.TextHAlignAsString = "Center"
        appearance98.TextVAlignAsString = "Middle"
        Me.lblFhyo1_2Kingaku6No.Appearance = appearance98
        Me.lblFhyo1_2Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku6No.Location = New System.Drawing.Point(158, 367)
        Me.lblFhyo1_2Kingaku6No.Name = "lblFhyo1_2Kingaku6No"
        Me.lblFhyo1_2Kingaku6No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_2Kingaku6No.TabIndex = 882
        Me.lblFhyo1_2Kingaku6No.Text = "⑥"
        '
        'lblFhyo1_2Kingaku6x2
        '
        appearance99.TextHAlignAsString = "Center"
        appearance99.TextVAlignAsString = "Top"
        Me.lblFhyo1_2Kingaku6x2.Appearance = appearance99
        Me.lblFhyo1_2Kingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku6x2.JustifyFull = True
        Me.lblFhyo1_2Kingaku6x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku6x2.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku6x2.Location = New System.Drawing.Point(48, 387)
        Me.lblFhyo1_2Kingaku6x2.Name = "lblFhyo1_2Kingaku6x2"
        Me.lblFhyo1_2Kingaku6x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_2Kingaku6x2.TabIndex = 881
        Me.lblFhyo1_2Kingaku6x2.Text = "係る税額"
        '
        'lblFhyo1_2Kingaku6x1
        '
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_2Kingaku6x1.Appearance = appearance100
        Me.lblFhyo1_2Kingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_2Kingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_2Kingaku6x1.JustifyFull = True
        Me.lblFhyo1_2Kingaku6x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_2Kingaku6x1.JustifyPaddingRight = 1
        Me.lblFhyo1_2Kingaku6x1.Location = New System.Drawing.Point(48, 367)
        Me.lblFhyo1_2Kingaku6x1.Name = "lblFhyo1_2Kingaku6x1"
        Me.lblFhyo1_2Kingaku6x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_2Kingaku6x1.TabIndex = 880
        Me.lblFhyo1_2Kingaku6x1.Text = "貸倒れに"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.KirihanaUe
        Me.JalnorexLine50.Location = New System.Drawing.Point(47, 407)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine50.TabIndex = 879
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.KirihanaUe
        Me.JalnorexLine51.Location = New System.Drawing.Point(47, 366)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine51.TabIndex = 878
        Me.JalnorexLine51.TabStop = False
        '
        'txtFhyo1_2Kingaku1C
        '
        Me.txtFhyo1_2Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtFhyo1_2Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1C.Location = New System.Drawing.Point(503, 16)
        Me.txtFhyo1_2Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku1C.Name = "txtFhyo1_2Kingaku1C"
        Me.txtFhyo1_2Kingaku1C.ReadOnly = True
        Me.txtFhyo1_2Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku1C.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_2Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1C.TabIndex = 2
        Me.txtFhyo1_2Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku1C.Value = Nothing
        '
        'lblZeiritsuCYen
        '
        appearance101.TextHAlignAsString = "Center"
        appearance101.TextVAlignAsString = "Middle"
        Me.lblZeiritsuCYen.Appearance = appearance101
        Me.lblZeiritsuCYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuCYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuCYen.Location = New System.Drawing.Point(641, 2)
        Me.lblZeiritsuCYen.Name = "lblZeiritsuCYen"
        Me.lblZeiritsuCYen.Size = New System.Drawing.Size(16, 15)
        Me.lblZeiritsuCYen.TabIndex = 868
        Me.lblZeiritsuCYen.Text = "円"
        '
        'txtFhyo1_2Kingaku1B
        '
        Me.txtFhyo1_2Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtFhyo1_2Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1B.Location = New System.Drawing.Point(342, 16)
        Me.txtFhyo1_2Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku1B.Name = "txtFhyo1_2Kingaku1B"
        Me.txtFhyo1_2Kingaku1B.ReadOnly = True
        Me.txtFhyo1_2Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku1B.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_2Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1B.TabIndex = 1
        Me.txtFhyo1_2Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku1B.Value = Nothing
        '
        'txtFhyo1_2Kingaku1A
        '
        Me.txtFhyo1_2Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1_2Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtFhyo1_2Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku1A.Location = New System.Drawing.Point(182, 16)
        Me.txtFhyo1_2Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku1A.Name = "txtFhyo1_2Kingaku1A"
        Me.txtFhyo1_2Kingaku1A.ReadOnly = True
        Me.txtFhyo1_2Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku1A.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1_2Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku1A.TabIndex = 0
        Me.txtFhyo1_2Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku1A.Value = Nothing
        '
        'lblZeiritsuAYen
        '
        appearance102.TextHAlignAsString = "Center"
        appearance102.TextVAlignAsString = "Middle"
        Me.lblZeiritsuAYen.Appearance = appearance102
        Me.lblZeiritsuAYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuAYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuAYen.Location = New System.Drawing.Point(319, 2)
        Me.lblZeiritsuAYen.Name = "lblZeiritsuAYen"
        Me.lblZeiritsuAYen.Size = New System.Drawing.Size(16, 15)
        Me.lblZeiritsuAYen.TabIndex = 866
        Me.lblZeiritsuAYen.Text = "円"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.YokoDoubleLine
        Me.JalnorexLine41.Location = New System.Drawing.Point(501, 778)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(162, 40)
        Me.JalnorexLine41.TabIndex = 192
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.YokoDoubleLine
        Me.JalnorexLine40.Location = New System.Drawing.Point(340, 778)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(162, 40)
        Me.JalnorexLine40.TabIndex = 191
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.YokoDoubleLine
        Me.JalnorexLine39.Location = New System.Drawing.Point(180, 778)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(161, 40)
        Me.JalnorexLine39.TabIndex = 190
        Me.JalnorexLine39.TabStop = False
        '
        'txtFhyo1_2Kingaku15X
        '
        Me.txtFhyo1_2Kingaku15X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku15X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku15X.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtFhyo1_2Kingaku15X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku15X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku15X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku15X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku15X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku15X.Location = New System.Drawing.Point(664, 745)
        Me.txtFhyo1_2Kingaku15X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku15X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku15X.Name = "txtFhyo1_2Kingaku15X"
        Me.txtFhyo1_2Kingaku15X.ReadOnly = True
        Me.txtFhyo1_2Kingaku15X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku15X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku15X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku15X.TabIndex = 62
        Me.txtFhyo1_2Kingaku15X.TabStop = False
        Me.txtFhyo1_2Kingaku15X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku15X.Value = Nothing
        '
        'txtFhyo1_2Kingaku15C
        '
        Me.txtFhyo1_2Kingaku15C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku15C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku15C.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtFhyo1_2Kingaku15C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku15C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku15C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku15C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku15C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku15C.Location = New System.Drawing.Point(503, 745)
        Me.txtFhyo1_2Kingaku15C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku15C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku15C.Name = "txtFhyo1_2Kingaku15C"
        Me.txtFhyo1_2Kingaku15C.ReadOnly = True
        Me.txtFhyo1_2Kingaku15C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku15C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku15C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku15C.TabIndex = 61
        Me.txtFhyo1_2Kingaku15C.TabStop = False
        Me.txtFhyo1_2Kingaku15C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku15C.Value = Nothing
        '
        'txtFhyo1_2Kingaku15B
        '
        Me.txtFhyo1_2Kingaku15B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku15B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku15B.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtFhyo1_2Kingaku15B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku15B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku15B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku15B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku15B.Location = New System.Drawing.Point(342, 745)
        Me.txtFhyo1_2Kingaku15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku15B.Name = "txtFhyo1_2Kingaku15B"
        Me.txtFhyo1_2Kingaku15B.ReadOnly = True
        Me.txtFhyo1_2Kingaku15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku15B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku15B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku15B.TabIndex = 60
        Me.txtFhyo1_2Kingaku15B.TabStop = False
        Me.txtFhyo1_2Kingaku15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku15B.Value = Nothing
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.YokoDoubleLine
        Me.JalnorexLine38.Location = New System.Drawing.Point(179, 737)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(162, 41)
        Me.JalnorexLine38.TabIndex = 186
        Me.JalnorexLine38.TabStop = False
        '
        'txtFhyo1_2Kingaku14X
        '
        Me.txtFhyo1_2Kingaku14X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku14X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku14X.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtFhyo1_2Kingaku14X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku14X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku14X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku14X.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku14X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku14X.Location = New System.Drawing.Point(664, 704)
        Me.txtFhyo1_2Kingaku14X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku14X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku14X.Name = "txtFhyo1_2Kingaku14X"
        Me.txtFhyo1_2Kingaku14X.ReadOnly = True
        Me.txtFhyo1_2Kingaku14X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku14X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku14X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku14X.TabIndex = 59
        Me.txtFhyo1_2Kingaku14X.TabStop = False
        Me.txtFhyo1_2Kingaku14X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku14X.Value = Nothing
        '
        'txtFhyo1_2Kingaku14C
        '
        Me.txtFhyo1_2Kingaku14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtFhyo1_2Kingaku14C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku14C.Location = New System.Drawing.Point(503, 704)
        Me.txtFhyo1_2Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku14C.Name = "txtFhyo1_2Kingaku14C"
        Me.txtFhyo1_2Kingaku14C.ReadOnly = True
        Me.txtFhyo1_2Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku14C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku14C.TabIndex = 58
        Me.txtFhyo1_2Kingaku14C.TabStop = False
        Me.txtFhyo1_2Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku14C.Value = Nothing
        '
        'txtFhyo1_2Kingaku14B
        '
        Me.txtFhyo1_2Kingaku14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1_2Kingaku14B.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtFhyo1_2Kingaku14B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1_2Kingaku14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1_2Kingaku14B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1_2Kingaku14B.Location = New System.Drawing.Point(342, 704)
        Me.txtFhyo1_2Kingaku14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1_2Kingaku14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1_2Kingaku14B.Name = "txtFhyo1_2Kingaku14B"
        Me.txtFhyo1_2Kingaku14B.ReadOnly = True
        Me.txtFhyo1_2Kingaku14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo1_2Kingaku14B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1_2Kingaku14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1_2Kingaku14B.TabIndex = 57
        Me.txtFhyo1_2Kingaku14B.TabStop = False
        Me.txtFhyo1_2Kingaku14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1_2Kingaku14B.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
