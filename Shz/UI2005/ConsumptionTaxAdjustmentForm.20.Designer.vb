Partial Class frmShz10PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''-----------------------------------------------------------------------
    ''' <summary>
    '''   InitializeComponent() 呼び出しの一部をなすメソッドです。
    '''   このメソッドの内容をコード エディターで変更しないでください。
    ''' </summary>
    '''-----------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo4_2Kingaku1B
        '
        Me.txtFhyo4_2Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1B.Name = "txtFhyo4_2Kingaku1B"
        Me.txtFhyo4_2Kingaku1B.ReadOnly = True
        Me.txtFhyo4_2Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1B.TabIndex = 5
        Me.txtFhyo4_2Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku1B.Value = Nothing
        '
        'txtFhyo5_2Kingaku1C
        '
        Me.txtFhyo5_2Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1C.Location = New System.Drawing.Point(503, 195)
        Me.txtFhyo5_2Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku1C.Name = "txtFhyo5_2Kingaku1C"
        Me.txtFhyo5_2Kingaku1C.ReadOnly = True
        Me.txtFhyo5_2Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1C.TabIndex = 10
        Me.txtFhyo5_2Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku1C.Value = Nothing
        '
        'txtFhyo5_2Kingaku1B
        '
        Me.txtFhyo5_2Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1B.Location = New System.Drawing.Point(342, 195)
        Me.txtFhyo5_2Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku1B.Name = "txtFhyo5_2Kingaku1B"
        Me.txtFhyo5_2Kingaku1B.ReadOnly = True
        Me.txtFhyo5_2Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1B.TabIndex = 9
        Me.txtFhyo5_2Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku1B.Value = Nothing
        '
        'txtFhyo5_2Kingaku1A
        '
        Me.txtFhyo5_2Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku1A.Location = New System.Drawing.Point(181, 195)
        Me.txtFhyo5_2Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku1A.Name = "txtFhyo5_2Kingaku1A"
        Me.txtFhyo5_2Kingaku1A.ReadOnly = True
        Me.txtFhyo5_2Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku1A.TabIndex = 8
        Me.txtFhyo5_2Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku1A.Value = Nothing
        '
        'txtFhyo4_2Kingaku1X
        '
        Me.txtFhyo4_2Kingaku1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1X.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo4_2Kingaku1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_2Kingaku1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1X.Location = New System.Drawing.Point(664, 155)
        Me.txtFhyo4_2Kingaku1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1X.Name = "txtFhyo4_2Kingaku1X"
        Me.txtFhyo4_2Kingaku1X.ReadOnly = True
        Me.txtFhyo4_2Kingaku1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_2Kingaku1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1X.TabIndex = 7
        Me.txtFhyo4_2Kingaku1X.TabStop = False
        Me.txtFhyo4_2Kingaku1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_2Kingaku1X.Value = Nothing
        '
        'lblDescription2
        '
        Appearance20.TextVAlignAsString = "Top"
        Me.lblDescription2.Appearance = Appearance20
        Me.lblDescription2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDescription2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDescription2.JustifyPaddingLeft = 1
        Me.lblDescription2.JustifyPaddingRight = 1
        Me.lblDescription2.Location = New System.Drawing.Point(2, 65)
        Me.lblDescription2.Name = "lblDescription2"
        Me.lblDescription2.Size = New System.Drawing.Size(819, 22)
        Me.lblDescription2.TabIndex = 1781
        Me.lblDescription2.Text = "（付表４－２ ①－１）の金額を入力してください。入力した金額は付表４－２に転記されます。"
        '
        'lblDescription1
        '
        Appearance228.TextVAlignAsString = "Bottom"
        Me.lblDescription1.Appearance = Appearance228
        Me.lblDescription1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDescription1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDescription1.JustifyPaddingLeft = 1
        Me.lblDescription1.JustifyPaddingRight = 1
        Me.lblDescription1.Location = New System.Drawing.Point(2, 43)
        Me.lblDescription1.Name = "lblDescription1"
        Me.lblDescription1.Size = New System.Drawing.Size(819, 22)
        Me.lblDescription1.TabIndex = 1780
        Me.lblDescription1.Text = "「課税標準額（付表４－２ ①）」及び「①課税標準額に対する消費税額」を算出するために課税資産の譲渡等の対価の額"
        '
        'lblFhyo4_2Kingaku1x1
        '
        Appearance229.TextHAlignAsString = "Center"
        Appearance229.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku1x1.Appearance = Appearance229
        Me.lblFhyo4_2Kingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku1x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku1x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku1x1.Location = New System.Drawing.Point(2, 148)
        Me.lblFhyo4_2Kingaku1x1.Name = "lblFhyo4_2Kingaku1x1"
        Me.lblFhyo4_2Kingaku1x1.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_2Kingaku1x1.TabIndex = 1779
        Me.lblFhyo4_2Kingaku1x1.Text = "課税標準額"
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine108.Location = New System.Drawing.Point(0, 87)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine108.TabIndex = 1778
        Me.JalnorexLine108.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine107.Location = New System.Drawing.Point(0, 187)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine107.TabIndex = 1777
        Me.JalnorexLine107.TabStop = False
        '
        'lblInput1KbnXUnit1
        '
        Me.lblInput1KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnXUnit1.Location = New System.Drawing.Point(807, 90)
        Me.lblInput1KbnXUnit1.Name = "lblInput1KbnXUnit1"
        Me.lblInput1KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput1KbnXUnit1.TabIndex = 1776
        Me.lblInput1KbnXUnit1.Text = "円"
        '
        'lblInput1KbnCUnit1
        '
        Me.lblInput1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnCUnit1.Location = New System.Drawing.Point(646, 90)
        Me.lblInput1KbnCUnit1.Name = "lblInput1KbnCUnit1"
        Me.lblInput1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput1KbnCUnit1.TabIndex = 1775
        Me.lblInput1KbnCUnit1.Text = "円"
        '
        'lblInput1KbnBUnit1
        '
        Me.lblInput1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnBUnit1.Location = New System.Drawing.Point(485, 90)
        Me.lblInput1KbnBUnit1.Name = "lblInput1KbnBUnit1"
        Me.lblInput1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput1KbnBUnit1.TabIndex = 1774
        Me.lblInput1KbnBUnit1.Text = "円"
        '
        'lblInput1KbnAUnit1
        '
        Me.lblInput1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1KbnAUnit1.Location = New System.Drawing.Point(324, 90)
        Me.lblInput1KbnAUnit1.Name = "lblInput1KbnAUnit1"
        Me.lblInput1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput1KbnAUnit1.TabIndex = 1773
        Me.lblInput1KbnAUnit1.Text = "円"
        '
        'txtFhyo5_2Kingaku4C
        '
        Me.txtFhyo5_2Kingaku4C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku4C.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku4C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku4C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku4C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku4C.Location = New System.Drawing.Point(503, 329)
        Me.txtFhyo5_2Kingaku4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku4C.Name = "txtFhyo5_2Kingaku4C"
        Me.txtFhyo5_2Kingaku4C.ReadOnly = True
        Me.txtFhyo5_2Kingaku4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku4C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku4C.TabIndex = 22
        Me.txtFhyo5_2Kingaku4C.TabStop = False
        Me.txtFhyo5_2Kingaku4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku4C.Value = Nothing
        '
        'txtFhyo5_2Kingaku4B
        '
        Me.txtFhyo5_2Kingaku4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku4B.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku4B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku4B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku4B.Location = New System.Drawing.Point(342, 329)
        Me.txtFhyo5_2Kingaku4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku4B.Name = "txtFhyo5_2Kingaku4B"
        Me.txtFhyo5_2Kingaku4B.ReadOnly = True
        Me.txtFhyo5_2Kingaku4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku4B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku4B.TabIndex = 21
        Me.txtFhyo5_2Kingaku4B.TabStop = False
        Me.txtFhyo5_2Kingaku4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku4B.Value = Nothing
        '
        'txtFhyo5_2Kingaku4A
        '
        Me.txtFhyo5_2Kingaku4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku4A.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku4A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku4A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku4A.Location = New System.Drawing.Point(181, 329)
        Me.txtFhyo5_2Kingaku4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku4A.Name = "txtFhyo5_2Kingaku4A"
        Me.txtFhyo5_2Kingaku4A.ReadOnly = True
        Me.txtFhyo5_2Kingaku4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku4A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku4A.TabIndex = 20
        Me.txtFhyo5_2Kingaku4A.TabStop = False
        Me.txtFhyo5_2Kingaku4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku4A.Value = Nothing
        '
        'txtFhyo5_2Kingaku3C
        '
        Me.txtFhyo5_2Kingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku3C.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku3C.Location = New System.Drawing.Point(503, 277)
        Me.txtFhyo5_2Kingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku3C.Name = "txtFhyo5_2Kingaku3C"
        Me.txtFhyo5_2Kingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku3C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku3C.TabIndex = 18
        Me.txtFhyo5_2Kingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku3C.Value = Nothing
        '
        'txtFhyo5_2Kingaku2B
        '
        Me.txtFhyo5_2Kingaku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku2B.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku2B.Location = New System.Drawing.Point(342, 236)
        Me.txtFhyo5_2Kingaku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku2B.Name = "txtFhyo5_2Kingaku2B"
        Me.txtFhyo5_2Kingaku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku2B.TabIndex = 13
        Me.txtFhyo5_2Kingaku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku2B.Value = Nothing
        '
        'txtFhyo5_2Kingaku2C
        '
        Me.txtFhyo5_2Kingaku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku2C.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku2C.Location = New System.Drawing.Point(503, 236)
        Me.txtFhyo5_2Kingaku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku2C.Name = "txtFhyo5_2Kingaku2C"
        Me.txtFhyo5_2Kingaku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku2C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku2C.TabIndex = 14
        Me.txtFhyo5_2Kingaku2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku2C.Value = Nothing
        '
        'txtFhyo5_2Kingaku3B
        '
        Me.txtFhyo5_2Kingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku3B.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku3B.Location = New System.Drawing.Point(342, 277)
        Me.txtFhyo5_2Kingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku3B.Name = "txtFhyo5_2Kingaku3B"
        Me.txtFhyo5_2Kingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku3B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku3B.TabIndex = 17
        Me.txtFhyo5_2Kingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku3B.Value = Nothing
        '
        'txtFhyo5_2Kingaku3A
        '
        Me.txtFhyo5_2Kingaku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku3A.ClearAction = GrapeCity.Win.Input.ClearAction.None
        Me.txtFhyo5_2Kingaku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")

    End Sub
End Class
