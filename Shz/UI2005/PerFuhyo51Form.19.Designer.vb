Partial Class frmShz10PerFuhyo51
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo4_1Kingaku1F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_1Kingaku1F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_1Kingaku1F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_1Kingaku1F.TabIndex = 7
        Me.txtFhyo4_1Kingaku1F.TabStop = False
        Me.txtFhyo4_1Kingaku1F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo4_1Kingaku1F.Value = Nothing
        '
        'lblDescription2
        '
        Appearance38.TextVAlignAsString = "Top"
        Me.lblDescription2.Appearance = Appearance38
        Me.lblDescription2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblDescription2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDescription2.JustifyPaddingLeft = 1
        Me.lblDescription2.JustifyPaddingRight = 1
        Me.lblDescription2.Location = New System.Drawing.Point(2, 65)
        Me.lblDescription2.Name = "lblDescription2"
        Me.lblDescription2.Size = New System.Drawing.Size(819, 22)
        Me.lblDescription2.TabIndex = 1781
        Me.lblDescription2.Text = "（付表４－１ ①－１）」の金額を入力してください。入力した金額は付表４－１に転記されます。"
        '
        'lblDescription1
        '
        Appearance39.TextVAlignAsString = "Bottom"
        Me.lblDescription1.Appearance = Appearance39
        Me.lblDescription1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblDescription1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDescription1.JustifyPaddingLeft = 1
        Me.lblDescription1.JustifyPaddingRight = 1
        Me.lblDescription1.Location = New System.Drawing.Point(2, 43)
        Me.lblDescription1.Name = "lblDescription1"
        Me.lblDescription1.Size = New System.Drawing.Size(819, 22)
        Me.lblDescription1.TabIndex = 1780
        Me.lblDescription1.Text = "「課税標準額（付表４－１ ①）」及び「①課税標準額に対する消費税額」を算出するために「課税資産の譲渡等の対価の額"
        '
        'lblFhyo4_1Kingaku1x1
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku1x1.Appearance = Appearance40
        Me.lblFhyo4_1Kingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo4_1Kingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku1x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku1x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku1x1.Location = New System.Drawing.Point(2, 148)
        Me.lblFhyo4_1Kingaku1x1.Name = "lblFhyo4_1Kingaku1x1"
        Me.lblFhyo4_1Kingaku1x1.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_1Kingaku1x1.TabIndex = 1779
        Me.lblFhyo4_1Kingaku1x1.Text = "課税標準額"
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.LineType = CType(1, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine108.Location = New System.Drawing.Point(0, 87)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine108.TabIndex = 1778
        Me.JalnorexLine108.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = CType(1, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine107.Location = New System.Drawing.Point(0, 187)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine107.TabIndex = 1777
        Me.JalnorexLine107.TabStop = False
        '
        'lblInput1KbnFUnit1
        '
        Me.lblInput1KbnFUnit1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblInput1KbnFUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnFUnit1.Location = New System.Drawing.Point(807, 90)
        Me.lblInput1KbnFUnit1.Name = "lblInput1KbnFUnit1"
        Me.lblInput1KbnFUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput1KbnFUnit1.TabIndex = 1776
        Me.lblInput1KbnFUnit1.Text = "円"
        '
        'lblInput1KbnEUnit1
        '
        Me.lblInput1KbnEUnit1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblInput1KbnEUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnEUnit1.Location = New System.Drawing.Point(646, 90)
        Me.lblInput1KbnEUnit1.Name = "lblInput1KbnEUnit1"
        Me.lblInput1KbnEUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput1KbnEUnit1.TabIndex = 1775
        Me.lblInput1KbnEUnit1.Text = "円"
        '
        'lblInput1KbnDUnit1
        '
        Me.lblInput1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblInput1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnDUnit1.Location = New System.Drawing.Point(485, 90)
        Me.lblInput1KbnDUnit1.Name = "lblInput1KbnDUnit1"
        Me.lblInput1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput1KbnDUnit1.TabIndex = 1774
        Me.lblInput1KbnDUnit1.Text = "円"
        '
        'lblInput1KbnXUnit1
        '
        Me.lblInput1KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblInput1KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnXUnit1.Location = New System.Drawing.Point(324, 90)
        Me.lblInput1KbnXUnit1.Name = "lblInput1KbnXUnit1"
        Me.lblInput1KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput1KbnXUnit1.TabIndex = 1773
        Me.lblInput1KbnXUnit1.Text = "円"
        '
        'txtFhyo5_1Kingaku4E
        '
        Me.txtFhyo5_1Kingaku4E.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku4E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku4E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku4E.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku4E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku4E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku4E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku4E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku4E.Location = New System.Drawing.Point(503, 328)
        Me.txtFhyo5_1Kingaku4E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku4E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku4E.Name = "txtFhyo5_1Kingaku4E"
        Me.txtFhyo5_1Kingaku4E.ReadOnly = True
        Me.txtFhyo5_1Kingaku4E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku4E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku4E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku4E.TabIndex = 22
        Me.txtFhyo5_1Kingaku4E.TabStop = False
        Me.txtFhyo5_1Kingaku4E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku4E.Value = Nothing
        '
        'txtFhyo5_1Kingaku4D
        '
        Me.txtFhyo5_1Kingaku4D.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku4D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku4D.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku4D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku4D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku4D.Location = New System.Drawing.Point(342, 328)
        Me.txtFhyo5_1Kingaku4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku4D.Name = "txtFhyo5_1Kingaku4D"
        Me.txtFhyo5_1Kingaku4D.ReadOnly = True
        Me.txtFhyo5_1Kingaku4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku4D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku4D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku4D.TabIndex = 21
        Me.txtFhyo5_1Kingaku4D.TabStop = False
        Me.txtFhyo5_1Kingaku4D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku4D.Value = Nothing
        '
        'txtFhyo5_1Kingaku4X
        '
        Me.txtFhyo5_1Kingaku4X.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku4X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku4X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku4X.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku4X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku4X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku4X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku4X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku4X.Location = New System.Drawing.Point(181, 328)
        Me.txtFhyo5_1Kingaku4X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku4X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku4X.Name = "txtFhyo5_1Kingaku4X"
        Me.txtFhyo5_1Kingaku4X.ReadOnly = True
        Me.txtFhyo5_1Kingaku4X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku4X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku4X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku4X.TabIndex = 20
        Me.txtFhyo5_1Kingaku4X.TabStop = False
        Me.txtFhyo5_1Kingaku4X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku4X.Value = Nothing
        '
        'txtFhyo5_1Kingaku3E
        '
        Me.txtFhyo5_1Kingaku3E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku3E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku3E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku3E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku3E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku3E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku3E.Location = New System.Drawing.Point(503, 278)
        Me.txtFhyo5_1Kingaku3E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku3E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku3E.Name = "txtFhyo5_1Kingaku3E"
        Me.txtFhyo5_1Kingaku3E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku3E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku3E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku3E.TabIndex = 18
        Me.txtFhyo5_1Kingaku3E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku3E.Value = Nothing
        '
        'txtFhyo5_1Kingaku2D
        '
        Me.txtFhyo5_1Kingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku2D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku2D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku2D.Location = New System.Drawing.Point(342, 237)
        Me.txtFhyo5_1Kingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku2D.Name = "txtFhyo5_1Kingaku2D"
        Me.txtFhyo5_1Kingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku2D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku2D.TabIndex = 13
        Me.txtFhyo5_1Kingaku2D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku2D.Value = Nothing
        '
        'txtFhyo5_1Kingaku2E
        '
        Me.txtFhyo5_1Kingaku2E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku2E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku2E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku2E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku2E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku2E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku2E.Location = New System.Drawing.Point(503, 237)
        Me.txtFhyo5_1Kingaku2E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku2E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku2E.Name = "txtFhyo5_1Kingaku2E"
        Me.txtFhyo5_1Kingaku2E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku2E.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku2E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku2E.TabIndex = 14
        Me.txtFhyo5_1Kingaku2E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku2E.Value = Nothing
        '
        'txtFhyo5_1Kingaku3D
        '
        Me.txtFhyo5_1Kingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku3D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku3D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_1Kingaku3D.Location = New System.Drawing.Point(342, 278)
        Me.txtFhyo5_1Kingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku3D.Name = "txtFhyo5_1Kingaku3D"
        Me.txtFhyo5_1Kingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku3D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku3D.TabIndex = 17
        Me.txtFhyo5_1Kingaku3D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku3D.Value = Nothing
        '
        'lblFhyo5_1Kingaku4x1
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku4x1.Appearance = Appearance41
        Me.lblFhyo5_1Kingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_1Kingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku4x1.JustifyFull = True
        Me.lblFhyo5_1Kingaku4x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku4x1.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku4x1.Location = New System.Drawing.Point(2, 313)
        Me.lblFhyo5_1Kingaku4x1.Name = "lblFhyo5_1Kingaku4x1"
        Me.lblFhyo5_1Kingaku4x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_1Kingaku4x1.TabIndex = 30
        Me.lblFhyo5_1Kingaku4x1.Text = "控除対象仕入税額の計算"
        '
        'lblFhyo5_1Kingaku4x2
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku4x2.Appearance = Appearance42
        Me.lblFhyo5_1Kingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_1Kingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku4x2.JustifyFull = True
        Me.lblFhyo5_1Kingaku4x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku4x2.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku4x2.Location = New System.Drawing.Point(2, 331)
        Me.lblFhyo5_1Kingaku4x2.Name = "lblFhyo5_1Kingaku4x2"
        Me.lblFhyo5_1Kingaku4x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_1Kingaku4x2.TabIndex = 31
        Me.lblFhyo5_1Kingaku4x2.Text = "の基礎となる消費税額"
        '
        'lblFhyo5_1Kingaku1x2
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku1x2.Appearance = Appearance43
        Me.lblFhyo5_1Kingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_1Kingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_1Kingaku1x2.JustifyFull = True
        Me.lblFhyo5_1Kingaku1x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_1Kingaku1x2.JustifyPaddingRight = 1
        Me.lblFhyo5_1Kingaku1x2.Location = New System.Drawing.Point(2, 208)
        Me.lblFhyo5_1Kingaku1x2.Name = "lblFhyo5_1Kingaku1x2"
        Me.lblFhyo5_1Kingaku1x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_1Kingaku1x2.TabIndex = 10
        Me.lblFhyo5_1Kingaku1x2.Text = "対する消費税額"
        '
        'txtFhyo5_1Kingaku4F
        '
        Me.txtFhyo5_1Kingaku4F.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku4F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku4F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku4F.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku4F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku4F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku4F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku4F.Location = New System.Drawing.Point(664, 328)
        Me.txtFhyo5_1Kingaku4F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku4F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku4F.Name = "txtFhyo5_1Kingaku4F"
        Me.txtFhyo5_1Kingaku4F.ReadOnly = True
        Me.txtFhyo5_1Kingaku4F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku4F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku4F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku4F.TabIndex = 23
        Me.txtFhyo5_1Kingaku4F.TabStop = False
        Me.txtFhyo5_1Kingaku4F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku4F.Value = Nothing
        '
        'txtFhyo5_1Kingaku3F
        '
        Me.txtFhyo5_1Kingaku3F.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku3F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku3F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku3F.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku3F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku3F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku3F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku3F.Location = New System.Drawing.Point(664, 278)
        Me.txtFhyo5_1Kingaku3F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku3F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku3F.Name = "txtFhyo5_1Kingaku3F"
        Me.txtFhyo5_1Kingaku3F.ReadOnly = True
        Me.txtFhyo5_1Kingaku3F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku3F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku3F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku3F.TabIndex = 19
        Me.txtFhyo5_1Kingaku3F.TabStop = False
        Me.txtFhyo5_1Kingaku3F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku3F.Value = Nothing
        '
        'txtFhyo5_1Kingaku2F
        '
        Me.txtFhyo5_1Kingaku2F.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku2F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku2F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku2F.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku2F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku2F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku2F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku2F.Location = New System.Drawing.Point(664, 237)
        Me.txtFhyo5_1Kingaku2F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku2F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku2F.Name = "txtFhyo5_1Kingaku2F"
        Me.txtFhyo5_1Kingaku2F.ReadOnly = True
        Me.txtFhyo5_1Kingaku2F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_1Kingaku2F.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_1Kingaku2F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku2F.TabIndex = 15
        Me.txtFhyo5_1Kingaku2F.TabStop = False
        Me.txtFhyo5_1Kingaku2F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_1Kingaku2F.Value = Nothing
        '
        'txtFhyo5_1Kingaku1F
        '
        Me.txtFhyo5_1Kingaku1F.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_1Kingaku1F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku1F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_1Kingaku1F.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
    End Sub

End Class
