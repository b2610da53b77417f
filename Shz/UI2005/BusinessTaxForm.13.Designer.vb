Partial Public Class frmShzVR060KazeiJigyo
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim Appearance287 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'BusinessTaxAmount12A
        '
        Me.BusinessTaxAmount12A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount12A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.BusinessTaxAmount12A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'BusinessTaxLabel12x2
        '
        Appearance287.TextHAlignAsString = "Center"
        Appearance287.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel12x2.Appearance = Appearance287
        Me.BusinessTaxLabel12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel12x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel12x2.Location = New System.Drawing.Point(152, 505)
        Me.BusinessTaxLabel12x2.Name = "lblJigyoKazei12x2"
        Me.BusinessTaxLabel12x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel12x2.TabIndex = 1020
        Me.BusinessTaxLabel12x2.Text = "⑫"
        '
        'BusinessTaxLabel12x1
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance1.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel12x1.Appearance = Appearance1
        Me.BusinessTaxLabel12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel12x1.JustifyFull = True
        Me.BusinessTaxLabel12x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel12x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel12x1.Location = New System.Drawing.Point(28, 505)
        Me.BusinessTaxLabel12x1.Name = "lblJigyoKazei12x1"
        Me.BusinessTaxLabel12x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel12x1.TabIndex = 1019
        Me.BusinessTaxLabel12x1.Text = "通信費"
        '
        'txtJigyoKazei11C
        '
        Me.txtJigyoKazei11C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei11C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei11C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei11C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei11C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei11C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei11C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei11C.Location = New System.Drawing.Point(462, 472)
        Me.txtJigyoKazei11C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei11C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei11C.Name = "txtJigyoKazei11C"
        Me.txtJigyoKazei11C.ReadOnly = True
        Me.txtJigyoKazei11C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei11C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei11C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei11C.TabIndex = 33
        Me.txtJigyoKazei11C.TabStop = False
        Me.txtJigyoKazei11C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei11C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei11C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'BusinessTaxAmount11B
        '
        Me.BusinessTaxAmount11B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount11B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.BusinessTaxAmount11B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount11B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount11B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount11B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount11B.Location = New System.Drawing.Point(319, 472)
        Me.BusinessTaxAmount11B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount11B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount11B.Name = "txtJigyoKazei11B"
        Me.BusinessTaxAmount11B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount11B.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount11B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount11B.TabIndex = 32
        Me.BusinessTaxAmount11B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount11B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.BusinessTaxAmount11B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'BusinessTaxAmount11A
        '
        Me.BusinessTaxAmount11A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount11A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.BusinessTaxAmount11A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount11A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount11A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount11A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount11A.Location = New System.Drawing.Point(176, 472)
        Me.BusinessTaxAmount11A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount11A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount11A.Name = "txtJigyoKazei11A"
        Me.BusinessTaxAmount11A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount11A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount11A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount11A.TabIndex = 31
        Me.BusinessTaxAmount11A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount11A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.BusinessTaxAmount11A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'BusinessTaxLabel11x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel11x2.Appearance = Appearance2
        Me.BusinessTaxLabel11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BusinessTaxLabel11x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel11x2.Location = New System.Drawing.Point(152, 464)
        Me.BusinessTaxLabel11x2.Name = "lblJigyoKazei11x2"
        Me.BusinessTaxLabel11x2.Size = New System.Drawing.Size(21, 40)
        Me.BusinessTaxLabel11x2.TabIndex = 1013
        Me.BusinessTaxLabel11x2.Text = "⑪"
        '
        'BusinessTaxLabel11x1
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance3.TextVAlignAsString = "Middle"
        Me.BusinessTaxLabel11x1.Appearance = Appearance3
        Me.BusinessTaxLabel11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxLabel11x1.JustifyFull = True
        Me.BusinessTaxLabel11x1.JustifyPaddingLeft = 2
        Me.BusinessTaxLabel11x1.JustifyPaddingRight = 2
        Me.BusinessTaxLabel11x1.Location = New System.Drawing.Point(28, 464)
        Me.BusinessTaxLabel11x1.Name = "lblJigyoKazei11x1"
        Me.BusinessTaxLabel11x1.Size = New System.Drawing.Size(123, 40)
        Me.BusinessTaxLabel11x1.TabIndex = 1012
        Me.BusinessTaxLabel11x1.Text = "旅費交通費"
        '
        'txtJigyoKazei10C
        '
        Me.txtJigyoKazei10C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei10C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei10C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei10C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei10C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei10C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei10C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei10C.Location = New System.Drawing.Point(462, 431)
        Me.txtJigyoKazei10C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei10C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei10C.Name = "txtJigyoKazei10C"
        Me.txtJigyoKazei10C.ReadOnly = True
        Me.txtJigyoKazei10C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei10C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei10C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei10C.TabIndex = 28
        Me.txtJigyoKazei10C.TabStop = False
        Me.txtJigyoKazei10C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei10C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei10C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.TopWithLeftUpper
        Me.JalnorexLine54.Location = New System.Drawing.Point(317, 423)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine54.TabIndex = 1008
        Me.JalnorexLine54.TabStop = False
        '
        'BusinessTaxAmount10A
        '
        Me.BusinessTaxAmount10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BusinessTaxAmount10A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.BusinessTaxAmount10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessTaxAmount10A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.BusinessTaxAmount10A.Location = New System.Drawing.Point(176, 431)
        Me.BusinessTaxAmount10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.BusinessTaxAmount10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.BusinessTaxAmount10A.Name = "txtJigyoKazei10A"
        Me.BusinessTaxAmount10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.BusinessTaxAmount10A.Size = New System.Drawing.Size(138, 24)
        Me.BusinessTaxAmount10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.BusinessTaxAmount10A.TabIndex = 27
        Me.BusinessTaxAmount10A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.BusinessTaxAmount10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.BusinessTaxAmount10A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblJigyoKazei10x2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei10x2.Appearance = Appearance4
        Me.lblJigyoKazei10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei10x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei10x2.Location = New System.Drawing.Point(152, 423)
        Me.lblJigyoKazei10x2.Name = "lblJigyoKazei10x2"
        Me.lblJigyoKazei10x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei10x2.TabIndex = 1006
        Me.lblJigyoKazei10x2.Text = "⑩"
        '
        'lblJigyoKazei10x1
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei10x1.Appearance = Appearance5
        Me.lblJigyoKazei10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei10x1.JustifyFull = True
        Me.lblJigyoKazei10x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei10x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei10x1.Location = New System.Drawing.Point(28, 423)
        Me.lblJigyoKazei10x1.Name = "lblJigyoKazei10x1"
        Me.lblJigyoKazei10x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei10x1.TabIndex = 1005
        Me.lblJigyoKazei10x1.Text = "水道光熱費"
        '
        'txtJigyoKazei9C
        '
        Me.txtJigyoKazei9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei9C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei9C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei9C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei9C.Location = New System.Drawing.Point(462, 390)
        Me.txtJigyoKazei9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei9C.Name = "txtJigyoKazei9C"
        Me.txtJigyoKazei9C.ReadOnly = True
        Me.txtJigyoKazei9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei9C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9C.TabIndex = 24
        Me.txtJigyoKazei9C.TabStop = False
        Me.txtJigyoKazei9C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei9C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei9B
        '
        Me.txtJigyoKazei9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei9B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei9B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei9B.Location = New System.Drawing.Point(319, 390)
        Me.txtJigyoKazei9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei9B.Name = "txtJigyoKazei9B"
        Me.txtJigyoKazei9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei9B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9B.TabIndex = 23
        Me.txtJigyoKazei9B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei9B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei9A
        '
        Me.txtJigyoKazei9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei9A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei9A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei9A.Location = New System.Drawing.Point(176, 390)
        Me.txtJigyoKazei9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei9A.Name = "txtJigyoKazei9A"
        Me.txtJigyoKazei9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei9A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei9A.TabIndex = 22
        Me.txtJigyoKazei9A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei9A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblJigyoKazei9x2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei9x2.Appearance = Appearance6
        Me.lblJigyoKazei9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei9x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei9x2.Location = New System.Drawing.Point(152, 382)
        Me.lblJigyoKazei9x2.Name = "lblJigyoKazei9x2"
        Me.lblJigyoKazei9x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei9x2.TabIndex = 999
        Me.lblJigyoKazei9x2.Text = "⑨"
        '
        'lblJigyoKazei9x1
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei9x1.Appearance = Appearance7
        Me.lblJigyoKazei9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei9x1.JustifyFull = True
        Me.lblJigyoKazei9x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei9x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei9x1.Location = New System.Drawing.Point(28, 382)
        Me.lblJigyoKazei9x1.Name = "lblJigyoKazei9x1"
        Me.lblJigyoKazei9x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei9x1.TabIndex = 998
        Me.lblJigyoKazei9x1.Text = "荷造運賃"
        '
        'txtJigyoKazei8C
        '
        Me.txtJigyoKazei8C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8C.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei8C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei8C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtJigyoKazei8C.Location = New System.Drawing.Point(462, 349)
        Me.txtJigyoKazei8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8C.Name = "txtJigyoKazei8C"
        Me.txtJigyoKazei8C.ReadOnly = True
        Me.txtJigyoKazei8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei8C.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8C.TabIndex = 19
        Me.txtJigyoKazei8C.TabStop = False
        Me.txtJigyoKazei8C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei8C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei8B
        '
        Me.txtJigyoKazei8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8B.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8B.Location = New System.Drawing.Point(319, 349)
        Me.txtJigyoKazei8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8B.Name = "txtJigyoKazei8B"
        Me.txtJigyoKazei8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei8B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8B.TabIndex = 18
        Me.txtJigyoKazei8B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei8B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtJigyoKazei8A
        '
        Me.txtJigyoKazei8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8A.ClearAction = GrapeCity.Win.Input.ClearAction.MinValue
        Me.txtJigyoKazei8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8A.Location = New System.Drawing.Point(176, 349)
        Me.txtJigyoKazei8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8A.Name = "txtJigyoKazei8A"
        Me.txtJigyoKazei8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei8A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8A.TabIndex = 17
        Me.txtJigyoKazei8A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtJigyoKazei8A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblJigyoKazei8x2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei8x2.Appearance = Appearance8
        Me.lblJigyoKazei8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei8x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei8x2.Location = New System.Drawing.Point(152, 341)
        Me.lblJigyoKazei8x2.Name = "lblJigyoKazei8x2"
        Me.lblJigyoKazei8x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei8x2.TabIndex = 992
        Me.lblJigyoKazei8x2.Text = "⑧"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.TopWithRightUperLower
        Me.JalnorexLine52.Location = New System.Drawing.Point(27, 832)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine52.TabIndex = 990
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.TopWithRightUperLower
        Me.JalnorexLine51.Location = New System.Drawing.Point(27, 791)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1156, 1)
        Me.JalnorexLine51.TabIndex = 989
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.TopWithRightUperLower
    End Sub

End Class
