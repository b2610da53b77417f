Partial Class frmShzVR030Fuhyo53
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim Appearance457 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance458 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance460 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance461 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance462 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance463 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_3Kingaku1B
        '
        Me.txtFhyo5_3Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku1B.Location = New System.Drawing.Point(421, 196)
        Me.txtFhyo5_3Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku1B.Name = "txtFhyo5_3Kingaku1B"
        Me.txtFhyo5_3Kingaku1B.ReadOnly = True
        Me.txtFhyo5_3Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku1B.TabIndex = 10
        Me.txtFhyo5_3Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku1B.Value = Nothing
        '
        'txtFhyo5_3Kingaku1A
        '
        Me.txtFhyo5_3Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_3Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku1A.Location = New System.Drawing.Point(209, 196)
        Me.txtFhyo5_3Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku1A.Name = "txtFhyo5_3Kingaku1A"
        Me.txtFhyo5_3Kingaku1A.ReadOnly = True
        Me.txtFhyo5_3Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku1A.TabIndex = 9
        Me.txtFhyo5_3Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku1A.Value = Nothing
        '
        'txtFhyo4_3Kingaku1C
        '
        Me.txtFhyo4_3Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_3Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo4_3Kingaku1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_3Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_3Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_3Kingaku1C.Location = New System.Drawing.Point(637, 155)
        Me.txtFhyo4_3Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_3Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_3Kingaku1C.Name = "txtFhyo4_3Kingaku1C"
        Me.txtFhyo4_3Kingaku1C.ReadOnly = True
        Me.txtFhyo4_3Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo4_3Kingaku1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_3Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_3Kingaku1C.TabIndex = 7
        Me.txtFhyo4_3Kingaku1C.TabStop = False
        Me.txtFhyo4_3Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo4_3Kingaku1C.Value = Nothing
        '
        'lblSub1Description1x2
        '
        Appearance457.TextVAlignAsString = "Top"
        Me.lblSub1Description1x2.Appearance = Appearance457
        Me.lblSub1Description1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1Description1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1Description1x2.JustifyPaddingLeft = 1
        Me.lblSub1Description1x2.JustifyPaddingRight = 1
        Me.lblSub1Description1x2.Location = New System.Drawing.Point(2, 65)
        Me.lblSub1Description1x2.Name = "lblSub1Description1x2"
        Me.lblSub1Description1x2.Size = New System.Drawing.Size(819, 22)
        Me.lblSub1Description1x2.TabIndex = 1781
        Me.lblSub1Description1x2.Text = "（付表４－３ ①－１）」の金額を入力してください。入力した金額は付表４－３に転記されます。"
        '
        'lblSub1Description1x1
        '
        Appearance458.TextVAlignAsString = "Bottom"
        Me.lblSub1Description1x1.Appearance = Appearance458
        Me.lblSub1Description1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1Description1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1Description1x1.JustifyPaddingLeft = 1
        Me.lblSub1Description1x1.JustifyPaddingRight = 1
        Me.lblSub1Description1x1.Location = New System.Drawing.Point(2, 43)
        Me.lblSub1Description1x1.Name = "lblSub1Description1x1"
        Me.lblSub1Description1x1.Size = New System.Drawing.Size(819, 22)
        Me.lblSub1Description1x1.TabIndex = 1780
        Me.lblSub1Description1x1.Text = "「課税標準額（付表４－３ ①）」及び「①課税標準額に対する消費税額」を算出するために「課税資産の譲渡等の対価の額"
        '
        'lblFhyo4_3Kingaku1x1
        '
        Appearance460.TextHAlignAsString = "Center"
        Appearance460.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku1x1.Appearance = Appearance460
        Me.lblFhyo4_3Kingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku1x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku1x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku1x1.Location = New System.Drawing.Point(2, 148)
        Me.lblFhyo4_3Kingaku1x1.Name = "lblFhyo4_3Kingaku1x1"
        Me.lblFhyo4_3Kingaku1x1.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_3Kingaku1x1.TabIndex = 1779
        Me.lblFhyo4_3Kingaku1x1.Text = "課税標準額"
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
        'lblSub1Yen3
        '
        Me.lblSub1Yen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1Yen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1Yen3.Location = New System.Drawing.Point(807, 90)
        Me.lblSub1Yen3.Name = "lblSub1Yen3"
        Me.lblSub1Yen3.Size = New System.Drawing.Size(13, 11)
        Me.lblSub1Yen3.TabIndex = 1776
        Me.lblSub1Yen3.Text = "円"
        '
        'lblSub1Yen2
        '
        Me.lblSub1Yen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1Yen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1Yen2.Location = New System.Drawing.Point(591, 90)
        Me.lblSub1Yen2.Name = "lblSub1Yen2"
        Me.lblSub1Yen2.Size = New System.Drawing.Size(13, 11)
        Me.lblSub1Yen2.TabIndex = 1774
        Me.lblSub1Yen2.Text = "円"
        '
        'lblSub1Yen1
        '
        Me.lblSub1Yen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub1Yen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub1Yen1.Location = New System.Drawing.Point(377, 90)
        Me.lblSub1Yen1.Name = "lblSub1Yen1"
        Me.lblSub1Yen1.Size = New System.Drawing.Size(13, 11)
        Me.lblSub1Yen1.TabIndex = 1773
        Me.lblSub1Yen1.Text = "円"
        '
        'txtFhyo5_3Kingaku4B
        '
        Me.txtFhyo5_3Kingaku4B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku4B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_3Kingaku4B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku4B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku4B.Location = New System.Drawing.Point(421, 328)
        Me.txtFhyo5_3Kingaku4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku4B.Name = "txtFhyo5_3Kingaku4B"
        Me.txtFhyo5_3Kingaku4B.ReadOnly = True
        Me.txtFhyo5_3Kingaku4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku4B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku4B.TabIndex = 22
        Me.txtFhyo5_3Kingaku4B.TabStop = False
        Me.txtFhyo5_3Kingaku4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku4B.Value = Nothing
        '
        'txtFhyo5_3Kingaku4A
        '
        Me.txtFhyo5_3Kingaku4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku4A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_3Kingaku4A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku4A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku4A.Location = New System.Drawing.Point(209, 328)
        Me.txtFhyo5_3Kingaku4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku4A.Name = "txtFhyo5_3Kingaku4A"
        Me.txtFhyo5_3Kingaku4A.ReadOnly = True
        Me.txtFhyo5_3Kingaku4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku4A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku4A.TabIndex = 21
        Me.txtFhyo5_3Kingaku4A.TabStop = False
        Me.txtFhyo5_3Kingaku4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku4A.Value = Nothing
        '
        'txtFhyo5_3Kingaku3B
        '
        Me.txtFhyo5_3Kingaku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku3B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_3Kingaku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku3B.Location = New System.Drawing.Point(421, 278)
        Me.txtFhyo5_3Kingaku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku3B.Name = "txtFhyo5_3Kingaku3B"
        Me.txtFhyo5_3Kingaku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku3B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku3B.TabIndex = 18
        Me.txtFhyo5_3Kingaku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku3B.Value = Nothing
        '
        'txtFhyo5_3Kingaku2A
        '
        Me.txtFhyo5_3Kingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku2A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_3Kingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku2A.Location = New System.Drawing.Point(209, 237)
        Me.txtFhyo5_3Kingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku2A.Name = "txtFhyo5_3Kingaku2A"
        Me.txtFhyo5_3Kingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku2A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku2A.TabIndex = 13
        Me.txtFhyo5_3Kingaku2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku2A.Value = Nothing
        '
        'txtFhyo5_3Kingaku2B
        '
        Me.txtFhyo5_3Kingaku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku2B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_3Kingaku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku2B.Location = New System.Drawing.Point(421, 237)
        Me.txtFhyo5_3Kingaku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku2B.Name = "txtFhyo5_3Kingaku2B"
        Me.txtFhyo5_3Kingaku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku2B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku2B.TabIndex = 14
        Me.txtFhyo5_3Kingaku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku2B.Value = Nothing
        '
        'txtFhyo5_3Kingaku3A
        '
        Me.txtFhyo5_3Kingaku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku3A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_3Kingaku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_3Kingaku3A.Location = New System.Drawing.Point(209, 278)
        Me.txtFhyo5_3Kingaku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku3A.Name = "txtFhyo5_3Kingaku3A"
        Me.txtFhyo5_3Kingaku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku3A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku3A.TabIndex = 17
        Me.txtFhyo5_3Kingaku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku3A.Value = Nothing
        '
        'lblFhyo5_3Kingaku4x1
        '
        Appearance461.TextHAlignAsString = "Center"
        Appearance461.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku4x1.Appearance = Appearance461
        Me.lblFhyo5_3Kingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku4x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku4x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku4x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku4x1.Location = New System.Drawing.Point(2, 313)
        Me.lblFhyo5_3Kingaku4x1.Name = "lblFhyo5_3Kingaku4x1"
        Me.lblFhyo5_3Kingaku4x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_3Kingaku4x1.TabIndex = 30
        Me.lblFhyo5_3Kingaku4x1.Text = "控除対象仕入税額の計算"
        '
        'lblFhyo5_3Kingaku4x2
        '
        Appearance462.TextHAlignAsString = "Center"
        Appearance462.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku4x2.Appearance = Appearance462
        Me.lblFhyo5_3Kingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku4x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku4x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku4x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku4x2.Location = New System.Drawing.Point(2, 331)
        Me.lblFhyo5_3Kingaku4x2.Name = "lblFhyo5_3Kingaku4x2"
        Me.lblFhyo5_3Kingaku4x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_3Kingaku4x2.TabIndex = 31
        Me.lblFhyo5_3Kingaku4x2.Text = "の基礎となる消費税額"
        '
        'lblFhyo5_3Kingaku1x2
        '
        Appearance463.TextHAlignAsString = "Center"
        Appearance463.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku1x2.Appearance = Appearance463
        Me.lblFhyo5_3Kingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku1x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku1x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku1x2.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku1x2.Location = New System.Drawing.Point(2, 208)
        Me.lblFhyo5_3Kingaku1x2.Name = "lblFhyo5_3Kingaku1x2"
        Me.lblFhyo5_3Kingaku1x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_3Kingaku1x2.TabIndex = 10
        Me.lblFhyo5_3Kingaku1x2.Text = "対する消費税額"
        '
        'txtFhyo5_3Kingaku4C
        '
        Me.txtFhyo5_3Kingaku4C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku4C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku4C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_3Kingaku4C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku4C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku4C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku4C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku4C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku4C.Location = New System.Drawing.Point(637, 328)
        Me.txtFhyo5_3Kingaku4C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku4C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku4C.Name = "txtFhyo5_3Kingaku4C"
        Me.txtFhyo5_3Kingaku4C.ReadOnly = True
        Me.txtFhyo5_3Kingaku4C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku4C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku4C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku4C.TabIndex = 23
        Me.txtFhyo5_3Kingaku4C.TabStop = False
        Me.txtFhyo5_3Kingaku4C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku4C.Value = Nothing
        '
        'txtFhyo5_3Kingaku3C
        '
        Me.txtFhyo5_3Kingaku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku3C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_3Kingaku3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku3C.Location = New System.Drawing.Point(637, 278)
        Me.txtFhyo5_3Kingaku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku3C.Name = "txtFhyo5_3Kingaku3C"
        Me.txtFhyo5_3Kingaku3C.ReadOnly = True
        Me.txtFhyo5_3Kingaku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_3Kingaku3C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_3Kingaku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku3C.TabIndex = 19
        Me.txtFhyo5_3Kingaku3C.TabStop = False
        Me.txtFhyo5_3Kingaku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku3C.Value = Nothing
        '
        'txtFhyo5_3Kingaku2C
        '
        Me.txtFhyo5_3Kingaku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku2C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
    End Sub

End Class
