Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShz10PerT05x03x
    Inherits frmShz8PerTreePageBase


#Region "「コンポーネント デザイナで生成されたコード」"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKingaku7
        '
        Me.txtKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKingaku7.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7.TabIndex = 23
        Me.txtKingaku7.TabStop = False
        Me.txtKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku7.Value = Nothing
        '
        'txtKingaku6_2
        '
        Me.txtKingaku6_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku6_2.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku6_2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKingaku6_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku6_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku6_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_2.Location = New System.Drawing.Point(584, 455)
        Me.txtKingaku6_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku6_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku6_2.Name = "txtKingaku6_2"
        Me.txtKingaku6_2.ReadOnly = True
        Me.txtKingaku6_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKingaku6_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku6_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_2.TabIndex = 20
        Me.txtKingaku6_2.TabStop = False
        Me.txtKingaku6_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku6_2.Value = Nothing
        '
        'txtKingaku6_1
        '
        Me.txtKingaku6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku6_1.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku6_1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKingaku6_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku6_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku6_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku6_1.Location = New System.Drawing.Point(405, 455)
        Me.txtKingaku6_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku6_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku6_1.Name = "txtKingaku6_1"
        Me.txtKingaku6_1.ReadOnly = True
        Me.txtKingaku6_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKingaku6_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku6_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku6_1.TabIndex = 11
        Me.txtKingaku6_1.TabStop = False
        Me.txtKingaku6_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku6_1.Value = Nothing
        '
        'txtKingaku5_2
        '
        Me.txtKingaku5_2.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku5_2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKingaku5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku5_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku5_2.Location = New System.Drawing.Point(584, 379)
        Me.txtKingaku5_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku5_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku5_2.Name = "txtKingaku5_2"
        Me.txtKingaku5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKingaku5_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5_2.TabIndex = 19
        Me.txtKingaku5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku5_2.Value = Nothing
        '
        'txtKingaku5_1
        '
        Me.txtKingaku5_1.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku5_1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKingaku5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku5_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku5_1.Location = New System.Drawing.Point(405, 379)
        Me.txtKingaku5_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku5_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku5_1.Name = "txtKingaku5_1"
        Me.txtKingaku5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKingaku5_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku5_1.TabIndex = 10
        Me.txtKingaku5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku5_1.Value = Nothing
        '
        'txtKingaku4_2
        '
        Me.txtKingaku4_2.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku4_2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKingaku4_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku4_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku4_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku4_2.Location = New System.Drawing.Point(584, 304)
        Me.txtKingaku4_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku4_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku4_2.Name = "txtKingaku4_2"
        Me.txtKingaku4_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKingaku4_2.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku4_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4_2.TabIndex = 18
        Me.txtKingaku4_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku4_2.Value = Nothing
        '
        'txtKingaku4_1
        '
        Me.txtKingaku4_1.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku4_1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKingaku4_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku4_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku4_1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku4_1.Location = New System.Drawing.Point(405, 304)
        Me.txtKingaku4_1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku4_1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku4_1.Name = "txtKingaku4_1"
        Me.txtKingaku4_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKingaku4_1.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku4_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku4_1.TabIndex = 9
        Me.txtKingaku4_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku4_1.Value = Nothing
        '
        'lblKingaku4_2Yen
        '
        Me.lblKingaku4_2Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4_2Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4_2Yen.Location = New System.Drawing.Point(730, 282)
        Me.lblKingaku4_2Yen.Name = "lblKingaku4_2Yen"
        Me.lblKingaku4_2Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku4_2Yen.TabIndex = 2081
        Me.lblKingaku4_2Yen.Text = "円"
        '
        'lblKingaku4_1Yen
        '
        Me.lblKingaku4_1Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku4_1Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku4_1Yen.Location = New System.Drawing.Point(551, 282)
        Me.lblKingaku4_1Yen.Name = "lblKingaku4_1Yen"
        Me.lblKingaku4_1Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku4_1Yen.TabIndex = 2080
        Me.lblKingaku4_1Yen.Text = "円"
        '
        'lblKingaku10Yen
        '
        Me.lblKingaku10Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10Yen.Location = New System.Drawing.Point(909, 680)
        Me.lblKingaku10Yen.Name = "lblKingaku10Yen"
        Me.lblKingaku10Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku10Yen.TabIndex = 2079
        Me.lblKingaku10Yen.Text = "円"
        '
        'lblKingaku9Yen
        '
        Me.lblKingaku9Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku9Yen.Location = New System.Drawing.Point(630, 679)
        Me.lblKingaku9Yen.Name = "lblKingaku9Yen"
        Me.lblKingaku9Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku9Yen.TabIndex = 2078
        Me.lblKingaku9Yen.Text = "円"
        '
        'lblZeiritsu78
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblZeiritsu78.Appearance = Appearance1
        Me.lblZeiritsu78.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsu78.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZeiritsu78.Location = New System.Drawing.Point(673, 657)
        Me.lblZeiritsu78.Name = "lblZeiritsu78"
        Me.lblZeiritsu78.Size = New System.Drawing.Size(256, 18)
        Me.lblZeiritsu78.TabIndex = 2077
        Me.lblZeiritsu78.Text = "税率7.8％適用分"
        '
        'lblZeiritsu624
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblZeiritsu624.Appearance = Appearance2
        Me.lblZeiritsu624.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsu624.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZeiritsu624.Location = New System.Drawing.Point(393, 656)
        Me.lblZeiritsu624.Name = "lblZeiritsu624"
        Me.lblZeiritsu624.Size = New System.Drawing.Size(256, 18)
        Me.lblZeiritsu624.TabIndex = 2076
        Me.lblZeiritsu624.Text = "税率6.24％適用分"
        '
        'lblOroshiKouri
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblOroshiKouri.Appearance = Appearance3
        Me.lblOroshiKouri.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblOroshiKouri.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblOroshiKouri.Location = New System.Drawing.Point(4, 60)
        Me.lblOroshiKouri.Name = "lblOroshiKouri"
        Me.lblOroshiKouri.Size = New System.Drawing.Size(33, 670)
        Me.lblOroshiKouri.TabIndex = 2075
        Me.lblOroshiKouri.Text = "卸" & vbCrLf & vbCrLf & "売" & vbCrLf & vbCrLf & "業" & vbCrLf & vbCrLf & "及" & vbCrLf & vbCrLf & "び" & vbCrLf & vbCrLf & _
            "小" & vbCrLf & vbCrLf & "売" & vbCrLf & vbCrLf & "業" & vbCrLf & vbCrLf & "に" & vbCrLf & vbCrLf & "係" & vbCrLf & vbCrLf & _
            "る" & vbCrLf & vbCrLf & "課" & vbCrLf & vbCrLf & "税" & vbCrLf & vbCrLf & "取" & vbCrLf & vbCrLf & "引"
        '
        'lblKingaku10No
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKingaku10No.Appearance = Appearance4
        Me.lblKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10No.Location = New System.Drawing.Point(652, 655)
        Me.lblKingaku10No.Name = "lblKingaku10No"
        Me.lblKingaku10No.Size = New System.Drawing.Size(20, 74)
        Me.lblKingaku10No.TabIndex = 2058
        Me.lblKingaku10No.Text = "⑩"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(672, 655)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 77)
        Me.JalnorexLine14.TabIndex = 2059
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(651, 655)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 77)
        Me.JalnorexLine12.TabIndex = 2056
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(393, 675)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(537, 1)
        Me.JalnorexLine10.TabIndex = 2055
        Me.JalnorexLine10.TabStop = False
        '
        'lblKingaku9x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblKingaku9x1.Appearance = Appearance5
        Me.lblKingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku9x1.JustifyFull = True
        Me.lblKingaku9x1.Location = New System.Drawing.Point(43, 670)
        Me.lblKingaku9x1.Name = "lblKingaku9x1"
        Me.lblKingaku9x1.Size = New System.Drawing.Size(326, 22)
        Me.lblKingaku9x1.TabIndex = 2054
        Me.lblKingaku9x1.Text = "納税義務の免除を受けない(受ける)こととなった"
        '
        'lblKingaku9x2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Top"
        Me.lblKingaku9x2.Appearance = Appearance6
        Me.lblKingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku9x2.JustifyFull = True
        Me.lblKingaku9x2.Location = New System.Drawing.Point(43, 696)
        Me.lblKingaku9x2.Name = "lblKingaku9x2"
        Me.lblKingaku9x2.Size = New System.Drawing.Size(326, 22)
        Me.lblKingaku9x2.TabIndex = 2053
        Me.lblKingaku9x2.Text = "場合における消費税額の調整(加算又は減算)額"
        '
        'lblKingaku8x3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblKingaku8x3.Appearance = Appearance7
        Me.lblKingaku8x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku8x3.Location = New System.Drawing.Point(43, 631)
        Me.lblKingaku8x3.Name = "lblKingaku8x3"
        Me.lblKingaku8x3.Size = New System.Drawing.Size(326, 22)
        Me.lblKingaku8x3.TabIndex = 2052
        Me.lblKingaku8x3.Text = "((⑥－(⑥×②／①))×7.8／110)"
        '
        'lblKingaku8x2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKingaku8x2.Appearance = Appearance8
        Me.lblKingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku8x2.JustifyFull = True
        Me.lblKingaku8x2.Location = New System.Drawing.Point(43, 607)
        Me.lblKingaku8x2.Name = "lblKingaku8x2"
        Me.lblKingaku8x2.Size = New System.Drawing.Size(326, 22)
        Me.lblKingaku8x2.TabIndex = 2051
        Me.lblKingaku8x2.Text = "仕入れ等(税率7.8％適用分) の税額 　(※1)"
        '
        'lblKingaku8x1
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblKingaku8x1.Appearance = Appearance9
        Me.lblKingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku8x1.JustifyFull = True
        Me.lblKingaku8x1.Location = New System.Drawing.Point(43, 583)
        Me.lblKingaku8x1.Name = "lblKingaku8x1"
        Me.lblKingaku8x1.Size = New System.Drawing.Size(326, 22)
        Me.lblKingaku8x1.TabIndex = 2050
        Me.lblKingaku8x1.Text = "軽減対象資産に係る課税仕入れ等以外の課税"
        '
        'lblKingaku7x3
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Top"
        Me.lblKingaku7x3.Appearance = Appearance10
        Me.lblKingaku7x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku7x3.Location = New System.Drawing.Point(43, 556)
        Me.lblKingaku7x3.Name = "lblKingaku7x3"
        Me.lblKingaku7x3.Size = New System.Drawing.Size(326, 22)
        Me.lblKingaku7x3.TabIndex = 2049
        Me.lblKingaku7x3.Text = "(⑥×②／①×6.24／108)"
        '
        'lblKingaku7x2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKingaku7x2.Appearance = Appearance11
        Me.lblKingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku7x2.JustifyFull = True
        Me.lblKingaku7x2.Location = New System.Drawing.Point(43, 532)
        Me.lblKingaku7x2.Name = "lblKingaku7x2"
        Me.lblKingaku7x2.Size = New System.Drawing.Size(278, 22)
        Me.lblKingaku7x2.TabIndex = 2048
        Me.lblKingaku7x2.Text = "(税率6.24％適用分) の税額　 (※1)"
        '
        'lblKingaku7x1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblKingaku7x1.Appearance = Appearance12
        Me.lblKingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku7x1.JustifyFull = True
        Me.lblKingaku7x1.Location = New System.Drawing.Point(43, 508)
        Me.lblKingaku7x1.Name = "lblKingaku7x1"
        Me.lblKingaku7x1.Size = New System.Drawing.Size(326, 22)
        Me.lblKingaku7x1.TabIndex = 2047
        Me.lblKingaku7x1.Text = "軽減対象資産に係る課税仕入れ等"
        '
        'lblKingaku5x2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Top"
        Me.lblKingaku5x2.Appearance = Appearance13
        Me.lblKingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku5x2.JustifyFull = True
        Me.lblKingaku5x2.Location = New System.Drawing.Point(61, 392)
        Me.lblKingaku5x2.Name = "lblKingaku5x2"
        Me.lblKingaku5x2.Size = New System.Drawing.Size(310, 22)
        Me.lblKingaku5x2.TabIndex = 2046
        Me.lblKingaku5x2.Text = "課税貨物に係る税込引取価額"
        '
        'lblKingaku5x1
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblKingaku5x1.Appearance = Appearance14
        Me.lblKingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku5x1.JustifyFull = True
        Me.lblKingaku5x1.Location = New System.Drawing.Point(61, 367)
        Me.lblKingaku5x1.Name = "lblKingaku5x1"
        Me.lblKingaku5x1.Size = New System.Drawing.Size(310, 22)
        Me.lblKingaku5x1.TabIndex = 2045
        Me.lblKingaku5x1.Text = "保税地域から引き取った"
        '
        'lblKingaku6x1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblKingaku6x1.Appearance = Appearance15
        Me.lblKingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku6x1.JustifyFull = True
        Me.lblKingaku6x1.Location = New System.Drawing.Point(43, 446)
        Me.lblKingaku6x1.Name = "lblKingaku6x1"
        Me.lblKingaku6x1.Size = New System.Drawing.Size(326, 22)
        Me.lblKingaku6x1.TabIndex = 2044
        Me.lblKingaku6x1.Text = "課税仕入れに係る支払対価の額等の合計額"
        '
        'lblKingaku2x2
        '
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblKingaku2x2.Appearance = Appearance16
        Me.lblKingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku2x2.Location = New System.Drawing.Point(43, 170)
        Me.lblKingaku2x2.Name = "lblKingaku2x2"
        Me.lblKingaku2x2.Size = New System.Drawing.Size(326, 20)
        Me.lblKingaku2x2.TabIndex = 2043
        Me.lblKingaku2x2.Text = "税込価額の合計額"
        '
        'lblKingaku2x1
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblKingaku2x1.Appearance = Appearance17
        Me.lblKingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku2x1.JustifyFull = True
        Me.lblKingaku2x1.Location = New System.Drawing.Point(43, 147)
        Me.lblKingaku2x1.Name = "lblKingaku2x1"
        Me.lblKingaku2x1.Size = New System.Drawing.Size(326, 20)
        Me.lblKingaku2x1.TabIndex = 2041
        Me.lblKingaku2x1.Text = "軽減対象資産の譲渡等(税率6.24％適用分)の"
        '
        'lblKingaku1x2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Bottom"
        Me.lblKingaku1x2.Appearance = Appearance18
        Me.lblKingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku1x2.JustifyFull = True
        Me.lblKingaku1x2.Location = New System.Drawing.Point(43, 96)
        Me.lblKingaku1x2.Name = "lblKingaku1x2"
        Me.lblKingaku1x2.Size = New System.Drawing.Size(326, 20)
        Me.lblKingaku1x2.TabIndex = 2039
        Me.lblKingaku1x2.Text = "が適用される取引は除く。)の税込価額の合計額"
        '
        'txtJigyoName2
        '
        Me.txtJigyoName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJigyoName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName2.Location = New System.Drawing.Point(587, 31)
        Me.txtJigyoName2.MaxLength = 18
        Me.txtJigyoName2.Name = "txtJigyoName2"
        Me.txtJigyoName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtJigyoName2.Size = New System.Drawing.Size(150, 25)
        Me.txtJigyoName2.TabIndex = 14
        Me.txtJigyoName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtJigyoName1
        '
        Me.txtJigyoName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJigyoName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName1.Location = New System.Drawing.Point(409, 31)
        Me.txtJigyoName1.MaxLength = 18
        Me.txtJigyoName1.Name = "txtJigyoName1"
        Me.txtJigyoName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Next], GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtJigyoName1.Size = New System.Drawing.Size(150, 25)
        Me.txtJigyoName1.TabIndex = 5
        Me.txtJigyoName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtKingaku2_2
        '
        Me.txtKingaku2_2.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku2_2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKingaku2_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku2_2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku2_2.Location = New System.Drawing.Point(584, 157)
        Me.txtKingaku2_2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku2_2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku2_2.Name = "txtKingaku2_2"
    End Sub

#End Region

End Class
