Partial Public Class frmShz10PerFuhyo41
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        '
        'txtFhyo4_1Kingaku6D
        '
        Me.txtFhyo4_1Kingaku6D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo4_1Kingaku6D, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        CType(Me.txtFhyo4_1Kingaku6D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtFhyo4_1Kingaku6D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku6D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku6D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_1Kingaku6D.Location = New System.Drawing.Point(342, 274)
        Me.txtFhyo4_1Kingaku6D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku6D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku6D.Name = "txtFhyo4_1Kingaku6D"
        CType(Me.txtFhyo4_1Kingaku6D, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku6D.Size = New System.Drawing.Size(156, 25)
        CType(Me.txtFhyo4_1Kingaku6D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku6D.TabIndex = 25
        Me.txtFhyo4_1Kingaku6D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo4_1Kingaku6D, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFhyo4_1Kingaku5F
        '
        Me.txtFhyo4_1Kingaku5F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku5F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo4_1Kingaku5F, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo4_1Kingaku5F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo4_1Kingaku5F, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo4_1Kingaku5F, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku5F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku5F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku5F.Location = New System.Drawing.Point(664, 234)
        Me.txtFhyo4_1Kingaku5F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku5F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku5F.Name = "txtFhyo4_1Kingaku5F"
        Me.txtFhyo4_1Kingaku5F.ReadOnly = True
        CType(Me.txtFhyo4_1Kingaku5F, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku5F.Size = New System.Drawing.Size(156, 25)
        CType(Me.txtFhyo4_1Kingaku5F, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku5F.TabIndex = 23
        Me.txtFhyo4_1Kingaku5F.TabStop = False
        Me.txtFhyo4_1Kingaku5F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo4_1Kingaku5F, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFhyo4_1Kingaku4F
        '
        Me.txtFhyo4_1Kingaku4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku4F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo4_1Kingaku4F, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo4_1Kingaku4F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo4_1Kingaku4F, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo4_1Kingaku4F, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku4F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku4F.Location = New System.Drawing.Point(664, 192)
        Me.txtFhyo4_1Kingaku4F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku4F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku4F.Name = "txtFhyo4_1Kingaku4F"
        Me.txtFhyo4_1Kingaku4F.ReadOnly = True
        CType(Me.txtFhyo4_1Kingaku4F, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku4F.Size = New System.Drawing.Size(156, 25)
        CType(Me.txtFhyo4_1Kingaku4F, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku4F.TabIndex = 19
        Me.txtFhyo4_1Kingaku4F.TabStop = False
        Me.txtFhyo4_1Kingaku4F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo4_1Kingaku4F, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFhyo4_1Kingaku4E
        '
        Me.txtFhyo4_1Kingaku4E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku4E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo4_1Kingaku4E, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        CType(Me.txtFhyo4_1Kingaku4E, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo4_1Kingaku4E, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku4E.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku4E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku4E.Location = New System.Drawing.Point(503, 192)
        Me.txtFhyo4_1Kingaku4E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku4E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku4E.Name = "txtFhyo4_1Kingaku4E"
        Me.txtFhyo4_1Kingaku4E.ReadOnly = True
        CType(Me.txtFhyo4_1Kingaku4E, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku4E.Size = New System.Drawing.Size(156, 25)
        CType(Me.txtFhyo4_1Kingaku4E, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku4E.TabIndex = 18
        Me.txtFhyo4_1Kingaku4E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo4_1Kingaku4E, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFhyo4_1Kingaku4D
        '
        Me.txtFhyo4_1Kingaku4D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_1Kingaku4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo4_1Kingaku4D, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        CType(Me.txtFhyo4_1Kingaku4D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo4_1Kingaku4D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku4D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku4D.Location = New System.Drawing.Point(342, 192)
        Me.txtFhyo4_1Kingaku4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku4D.Name = "txtFhyo4_1Kingaku4D"
        Me.txtFhyo4_1Kingaku4D.ReadOnly = True
        CType(Me.txtFhyo4_1Kingaku4D, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku4D.Size = New System.Drawing.Size(156, 25)
        CType(Me.txtFhyo4_1Kingaku4D, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku4D.TabIndex = 17
        Me.txtFhyo4_1Kingaku4D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo4_1Kingaku4D, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFhyo4_1Kingaku3F
        '
        Me.txtFhyo4_1Kingaku3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo4_1Kingaku3F, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo4_1Kingaku3F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo4_1Kingaku3F, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo4_1Kingaku3F, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku3F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku3F.Location = New System.Drawing.Point(664, 152)
        Me.txtFhyo4_1Kingaku3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku3F.Name = "txtFhyo4_1Kingaku3F"
        Me.txtFhyo4_1Kingaku3F.ReadOnly = True
        CType(Me.txtFhyo4_1Kingaku3F, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku3F.Size = New System.Drawing.Size(156, 25)
        CType(Me.txtFhyo4_1Kingaku3F, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku3F.TabIndex = 15
        Me.txtFhyo4_1Kingaku3F.TabStop = False
        Me.txtFhyo4_1Kingaku3F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo4_1Kingaku3F, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFhyo4_1Kingaku2F
        '
        Me.txtFhyo4_1Kingaku2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo4_1Kingaku2F, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo4_1Kingaku2F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo4_1Kingaku2F, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo4_1Kingaku2F, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku2F.Location = New System.Drawing.Point(664, 110)
        Me.txtFhyo4_1Kingaku2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku2F.Name = "txtFhyo4_1Kingaku2F"
        Me.txtFhyo4_1Kingaku2F.ReadOnly = True
        CType(Me.txtFhyo4_1Kingaku2F, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku2F.Size = New System.Drawing.Size(156, 25)
        CType(Me.txtFhyo4_1Kingaku2F, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku2F.TabIndex = 11
        Me.txtFhyo4_1Kingaku2F.TabStop = False
        Me.txtFhyo4_1Kingaku2F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo4_1Kingaku2F, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFhyo4_1Kingaku1F
        '
        Me.txtFhyo4_1Kingaku1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_1Kingaku1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo4_1Kingaku1F, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtFhyo4_1Kingaku1F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo4_1Kingaku1F, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo4_1Kingaku1F, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1F.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo4_1Kingaku1F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_1Kingaku1F.Location = New System.Drawing.Point(664, 37)
        Me.txtFhyo4_1Kingaku1F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_1Kingaku1F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_1Kingaku1F.Name = "txtFhyo4_1Kingaku1F"
        Me.txtFhyo4_1Kingaku1F.ReadOnly = True
        CType(Me.txtFhyo4_1Kingaku1F, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1F.Size = New System.Drawing.Size(156, 24)
        CType(Me.txtFhyo4_1Kingaku1F, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1F.TabIndex = 3
        Me.txtFhyo4_1Kingaku1F.TabStop = False
        Me.txtFhyo4_1Kingaku1F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo4_1Kingaku1F, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblFhyo4_1Kingaku16No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku16No.Appearance = Appearance1
        Me.lblFhyo4_1Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku16No.Location = New System.Drawing.Point(158, 688)
        Me.lblFhyo4_1Kingaku16No.Name = "lblFhyo4_1Kingaku16No"
        Me.lblFhyo4_1Kingaku16No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku16No.TabIndex = 130
        Me.lblFhyo4_1Kingaku16No.Text = "⑯"
        '
        'lblFhyo4_1Kingaku16x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku16x2.Appearance = Appearance2
        Me.lblFhyo4_1Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku16x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku16x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku16x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku16x2.Location = New System.Drawing.Point(2, 708)
        Me.lblFhyo4_1Kingaku16x2.Name = "lblFhyo4_1Kingaku16x2"
        Me.lblFhyo4_1Kingaku16x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku16x2.TabIndex = 129
        Me.lblFhyo4_1Kingaku16x2.Text = "（⑮－⑭）"
        '
        'lblFhyo4_1Kingaku16x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku16x1.Appearance = Appearance3
        Me.lblFhyo4_1Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku16x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku16x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku16x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku16x1.Location = New System.Drawing.Point(2, 688)
        Me.lblFhyo4_1Kingaku16x1.Name = "lblFhyo4_1Kingaku16x1"
        Me.lblFhyo4_1Kingaku16x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku16x1.TabIndex = 128
        Me.lblFhyo4_1Kingaku16x1.Text = "合計差引譲渡割額"
        '
        'lblFhyo4_1Kingaku15No
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku15No.Appearance = Appearance4
        Me.lblFhyo4_1Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku15No.Location = New System.Drawing.Point(158, 646)
        Me.lblFhyo4_1Kingaku15No.Name = "lblFhyo4_1Kingaku15No"
        Me.lblFhyo4_1Kingaku15No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku15No.TabIndex = 127
        Me.lblFhyo4_1Kingaku15No.Text = "⑮"
        '
        'lblFhyo4_1Kingaku14No
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku14No.Appearance = Appearance5
        Me.lblFhyo4_1Kingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku14No.Location = New System.Drawing.Point(158, 606)
        Me.lblFhyo4_1Kingaku14No.Name = "lblFhyo4_1Kingaku14No"
        Me.lblFhyo4_1Kingaku14No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku14No.TabIndex = 126
        Me.lblFhyo4_1Kingaku14No.Text = "⑭"
        '
        'lblFhyo4_1Kingaku15
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku15.Appearance = Appearance6
        Me.lblFhyo4_1Kingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku15.JustifyFull = True
        Me.lblFhyo4_1Kingaku15.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku15.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku15.Location = New System.Drawing.Point(48, 646)
        Me.lblFhyo4_1Kingaku15.Name = "lblFhyo4_1Kingaku15"
        Me.lblFhyo4_1Kingaku15.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo4_1Kingaku15.TabIndex = 125
        Me.lblFhyo4_1Kingaku15.Text = "納税額"
        '
        'lblFhyo4_1Kingaku14
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku14.Appearance = Appearance7
        Me.lblFhyo4_1Kingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku14.JustifyFull = True
        Me.lblFhyo4_1Kingaku14.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku14.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku14.Location = New System.Drawing.Point(48, 606)
        Me.lblFhyo4_1Kingaku14.Name = "lblFhyo4_1Kingaku14"
        Me.lblFhyo4_1Kingaku14.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo4_1Kingaku14.TabIndex = 124
        Me.lblFhyo4_1Kingaku14.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJotoWarigaku.IsVertical = True
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(13, 606)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(18, 80)
        Me.lblJotoWarigaku.TabIndex = 123
        Me.lblJotoWarigaku.TabStop = False
        Me.lblJotoWarigaku.Text = "譲渡割額"
        Me.lblJotoWarigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(47, 605)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine26.TabIndex = 120
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo4_1Kingaku13No
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku13No.Appearance = Appearance8
        Me.lblFhyo4_1Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku13No.Location = New System.Drawing.Point(158, 554)
        Me.lblFhyo4_1Kingaku13No.Name = "lblFhyo4_1Kingaku13No"
        Me.lblFhyo4_1Kingaku13No.Size = New System.Drawing.Size(20, 50)
        Me.lblFhyo4_1Kingaku13No.TabIndex = 119
        Me.lblFhyo4_1Kingaku13No.Text = "⑬"
        '
        'lblFhyo4_1Kingaku12No
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku12No.Appearance = Appearance9
        Me.lblFhyo4_1Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku12No.Location = New System.Drawing.Point(158, 514)
        Me.lblFhyo4_1Kingaku12No.Name = "lblFhyo4_1Kingaku12No"
        Me.lblFhyo4_1Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku12No.TabIndex = 114
        Me.lblFhyo4_1Kingaku12No.Text = "⑫"
        '
        'lblFhyo4_1Kingaku12
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku12.Appearance = Appearance10
        Me.lblFhyo4_1Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku12.JustifyFull = True
        Me.lblFhyo4_1Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku12.Location = New System.Drawing.Point(48, 514)
        Me.lblFhyo4_1Kingaku12.Name = "lblFhyo4_1Kingaku12"
        Me.lblFhyo4_1Kingaku12.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo4_1Kingaku12.TabIndex = 113
        Me.lblFhyo4_1Kingaku12.Text = "差引税額"
        '
        'lblFhyo4_1Kingaku11No
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku11No.Appearance = Appearance11
        Me.lblFhyo4_1Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku11No.Location = New System.Drawing.Point(158, 472)
        Me.lblFhyo4_1Kingaku11No.Name = "lblFhyo4_1Kingaku11No"
        Me.lblFhyo4_1Kingaku11No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku11No.TabIndex = 112
        Me.lblFhyo4_1Kingaku11No.Text = "⑪"
        '
        'lblFhyo4_1Kingaku11x1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku11x1.Appearance = Appearance12
        Me.lblFhyo4_1Kingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku11x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku11x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku11x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku11x1.Location = New System.Drawing.Point(48, 472)
        Me.lblFhyo4_1Kingaku11x1.Name = "lblFhyo4_1Kingaku11x1"
        Me.lblFhyo4_1Kingaku11x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku11x1.TabIndex = 110
        Me.lblFhyo4_1Kingaku11x1.Text = "控除不足"
        '
        'lblChihoShohizei3
        '
        Me.lblChihoShohizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei3.IsVertical = True
        Me.lblChihoShohizei3.Location = New System.Drawing.Point(31, 474)
        Me.lblChihoShohizei3.Name = "lblChihoShohizei3"
        Me.lblChihoShohizei3.Size = New System.Drawing.Size(15, 80)
        Me.lblChihoShohizei3.TabIndex = 109
        Me.lblChihoShohizei3.TabStop = False
        Me.lblChihoShohizei3.Text = "る消費税額"
        Me.lblChihoShohizei3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChihoShohizei2
        '
        Me.lblChihoShohizei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei2.IsVertical = True
        Me.lblChihoShohizei2.Location = New System.Drawing.Point(16, 474)
        Me.lblChihoShohizei2.Name = "lblChihoShohizei2"
        Me.lblChihoShohizei2.Size = New System.Drawing.Size(15, 80)
        Me.lblChihoShohizei2.TabIndex = 108
        Me.lblChihoShohizei2.TabStop = False
        Me.lblChihoShohizei2.Text = "課税標準とな"
        Me.lblChihoShohizei2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChihoShohizei1
        '
        Me.lblChihoShohizei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei1.IsVertical = True
        Me.lblChihoShohizei1.Location = New System.Drawing.Point(1, 474)
        Me.lblChihoShohizei1.Name = "lblChihoShohizei1"
        Me.lblChihoShohizei1.Size = New System.Drawing.Size(15, 80)
        Me.lblChihoShohizei1.TabIndex = 105
        Me.lblChihoShohizei1.TabStop = False
        Me.lblChihoShohizei1.Text = "地方消費税の"
        Me.lblChihoShohizei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(47, 472)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine22.TabIndex = 104
    End Sub

End Class
