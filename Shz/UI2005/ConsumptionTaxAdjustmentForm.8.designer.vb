Partial Public Class frmShz10PerFuhyo52
	Inherits Shz.UI2005.frmShz8PerTreePageBase


    'メモ: 以下のプロシージャーは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    '------------------------------------------------------------------------------------------

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku28B
        '
        Me.txtFhyo5_2Kingaku28B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku28B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28B.Location = New System.Drawing.Point(502, 296)
        Me.txtFhyo5_2Kingaku28B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28B.Name = "txtFhyo5_2Kingaku28B"
        Me.txtFhyo5_2Kingaku28B.ReadOnly = True
        Me.txtFhyo5_2Kingaku28B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku28B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28B.TabIndex = 118
        Me.txtFhyo5_2Kingaku28B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku28B.Value = Nothing
        '
        'txtFhyo5_2Kingaku28A
        '
        Me.txtFhyo5_2Kingaku28A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku28A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo5_2Kingaku28A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku28A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28A.Location = New System.Drawing.Point(359, 296)
        Me.txtFhyo5_2Kingaku28A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28A.Name = "txtFhyo5_2Kingaku28A"
        Me.txtFhyo5_2Kingaku28A.ReadOnly = True
        Me.txtFhyo5_2Kingaku28A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku28A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28A.TabIndex = 117
        Me.txtFhyo5_2Kingaku28A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku28A.Value = Nothing
        '
        'lblFhyo5_2Kingaku28No
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku28No.Appearance = appearance16
        Me.lblFhyo5_2Kingaku28No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku28No.Location = New System.Drawing.Point(338, 289)
        Me.lblFhyo5_2Kingaku28No.Name = "lblFhyo5_2Kingaku28No"
        Me.lblFhyo5_2Kingaku28No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku28No.TabIndex = 65
        Me.lblFhyo5_2Kingaku28No.Text = "28"
        '
        'lblFhyo5_2Kingaku28x2
        '
        Me.lblFhyo5_2Kingaku28x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x2.Location = New System.Drawing.Point(15, 311)
        Me.lblFhyo5_2Kingaku28x2.Name = "lblFhyo5_2Kingaku28x2"
        Me.lblFhyo5_2Kingaku28x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku28x2.TabIndex = 61
        Me.lblFhyo5_2Kingaku28x2.Text = "(⑧F+⑩F)/⑥F ≧75%"
        '
        'lblFhyo5_2Kingaku28x4
        '
        Me.lblFhyo5_2Kingaku28x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku28x4.Location = New System.Drawing.Point(188, 295)
        Me.lblFhyo5_2Kingaku28x4.Name = "lblFhyo5_2Kingaku28x4"
        Me.lblFhyo5_2Kingaku28x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku28x4.TabIndex = 63
        Me.lblFhyo5_2Kingaku28x4.Text = "⑮×80%＋(⑬－⑮)×60%"
        '
        'lblFhyo5_2Kingaku28x5
        '
        Me.lblFhyo5_2Kingaku28x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku28x5.Location = New System.Drawing.Point(186, 313)
        Me.lblFhyo5_2Kingaku28x5.Name = "lblFhyo5_2Kingaku28x5"
        Me.lblFhyo5_2Kingaku28x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku28x5.TabIndex = 64
        Me.lblFhyo5_2Kingaku28x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku28x3
        '
        Me.lblFhyo5_2Kingaku28x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x3.Location = New System.Drawing.Point(161, 306)
        Me.lblFhyo5_2Kingaku28x3.Name = "lblFhyo5_2Kingaku28x3"
        Me.lblFhyo5_2Kingaku28x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku28x3.TabIndex = 62
        Me.lblFhyo5_2Kingaku28x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku28x1
        '
        Me.lblFhyo5_2Kingaku28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku28x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku28x1.Location = New System.Drawing.Point(2, 295)
        Me.lblFhyo5_2Kingaku28x1.Name = "lblFhyo5_2Kingaku28x1"
        Me.lblFhyo5_2Kingaku28x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_2Kingaku28x1.TabIndex = 60
        Me.lblFhyo5_2Kingaku28x1.Text = "第二種事業及び第四種事業"
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 288)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine93.TabIndex = 747
        Me.JalnorexLine93.TabStop = False
        '
        'txtFhyo5_2Kingaku28X
        '
        Me.txtFhyo5_2Kingaku28X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku28X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28X.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo5_2Kingaku28X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku28X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku28X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28X.Location = New System.Drawing.Point(788, 296)
        Me.txtFhyo5_2Kingaku28X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28X.Name = "txtFhyo5_2Kingaku28X"
        Me.txtFhyo5_2Kingaku28X.ReadOnly = True
        Me.txtFhyo5_2Kingaku28X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku28X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28X.TabIndex = 120
        Me.txtFhyo5_2Kingaku28X.TabStop = False
        Me.txtFhyo5_2Kingaku28X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku28X.Value = Nothing
        '
        'txtFhyo5_2Kingaku27C
        '
        Me.txtFhyo5_2Kingaku27C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku27C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo5_2Kingaku27C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku27C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27C.Location = New System.Drawing.Point(645, 255)
        Me.txtFhyo5_2Kingaku27C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27C.Name = "txtFhyo5_2Kingaku27C"
        Me.txtFhyo5_2Kingaku27C.ReadOnly = True
        Me.txtFhyo5_2Kingaku27C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku27C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27C.TabIndex = 115
        Me.txtFhyo5_2Kingaku27C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku27C.Value = Nothing
        '
        'txtFhyo5_2Kingaku27B
        '
        Me.txtFhyo5_2Kingaku27B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku27B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27B.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo5_2Kingaku27B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku27B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27B.Location = New System.Drawing.Point(502, 255)
        Me.txtFhyo5_2Kingaku27B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27B.Name = "txtFhyo5_2Kingaku27B"
        Me.txtFhyo5_2Kingaku27B.ReadOnly = True
        Me.txtFhyo5_2Kingaku27B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku27B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27B.TabIndex = 114
        Me.txtFhyo5_2Kingaku27B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku27B.Value = Nothing
        '
        'txtFhyo5_2Kingaku27A
        '
        Me.txtFhyo5_2Kingaku27A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku27A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo5_2Kingaku27A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku27A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27A.Location = New System.Drawing.Point(359, 255)
        Me.txtFhyo5_2Kingaku27A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27A.Name = "txtFhyo5_2Kingaku27A"
        Me.txtFhyo5_2Kingaku27A.ReadOnly = True
        Me.txtFhyo5_2Kingaku27A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku27A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27A.TabIndex = 113
        Me.txtFhyo5_2Kingaku27A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku27A.Value = Nothing
        '
        'lblFhyo5_2Kingaku27No
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku27No.Appearance = appearance17
        Me.lblFhyo5_2Kingaku27No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku27No.Location = New System.Drawing.Point(338, 249)
        Me.lblFhyo5_2Kingaku27No.Name = "lblFhyo5_2Kingaku27No"
        Me.lblFhyo5_2Kingaku27No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku27No.TabIndex = 56
        Me.lblFhyo5_2Kingaku27No.Text = "27"
        '
        'lblFhyo5_2Kingaku27x2
        '
        Me.lblFhyo5_2Kingaku27x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x2.Location = New System.Drawing.Point(15, 270)
        Me.lblFhyo5_2Kingaku27x2.Name = "lblFhyo5_2Kingaku27x2"
        Me.lblFhyo5_2Kingaku27x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku27x2.TabIndex = 51
        Me.lblFhyo5_2Kingaku27x2.Text = "(⑧F+⑨F)/⑥F ≧75%"
        '
        'lblFhyo5_2Kingaku27x4
        '
        Me.lblFhyo5_2Kingaku27x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku27x4.Location = New System.Drawing.Point(188, 254)
        Me.lblFhyo5_2Kingaku27x4.Name = "lblFhyo5_2Kingaku27x4"
        Me.lblFhyo5_2Kingaku27x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku27x4.TabIndex = 53
        Me.lblFhyo5_2Kingaku27x4.Text = "⑮×80%＋(⑬－⑮)×70%"
        '
        'lblFhyo5_2Kingaku27x5
        '
        Me.lblFhyo5_2Kingaku27x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku27x5.Location = New System.Drawing.Point(186, 273)
        Me.lblFhyo5_2Kingaku27x5.Name = "lblFhyo5_2Kingaku27x5"
        Me.lblFhyo5_2Kingaku27x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku27x5.TabIndex = 54
        Me.lblFhyo5_2Kingaku27x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku27x3
        '
        Me.lblFhyo5_2Kingaku27x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x3.Location = New System.Drawing.Point(161, 265)
        Me.lblFhyo5_2Kingaku27x3.Name = "lblFhyo5_2Kingaku27x3"
        Me.lblFhyo5_2Kingaku27x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku27x3.TabIndex = 52
        Me.lblFhyo5_2Kingaku27x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku27x1
        '
        Me.lblFhyo5_2Kingaku27x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku27x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku27x1.Location = New System.Drawing.Point(2, 254)
        Me.lblFhyo5_2Kingaku27x1.Name = "lblFhyo5_2Kingaku27x1"
        Me.lblFhyo5_2Kingaku27x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_2Kingaku27x1.TabIndex = 50
        Me.lblFhyo5_2Kingaku27x1.Text = "第二種事業及び第三種事業"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine88.Location = New System.Drawing.Point(0, 247)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine88.TabIndex = 736
        Me.JalnorexLine88.TabStop = False
        '
        'txtFhyo5_2Kingaku27X
        '
        Me.txtFhyo5_2Kingaku27X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku27X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku27X.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo5_2Kingaku27X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku27X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku27X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku27X.Location = New System.Drawing.Point(788, 255)
        Me.txtFhyo5_2Kingaku27X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku27X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku27X.Name = "txtFhyo5_2Kingaku27X"
        Me.txtFhyo5_2Kingaku27X.ReadOnly = True
        Me.txtFhyo5_2Kingaku27X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku27X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku27X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku27X.TabIndex = 116
        Me.txtFhyo5_2Kingaku27X.TabStop = False
        Me.txtFhyo5_2Kingaku27X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku27X.Value = Nothing
        '
        'txtFhyo5_2Kingaku25C
        '
        Me.txtFhyo5_2Kingaku25C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku25C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25C.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo5_2Kingaku25C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25C.Location = New System.Drawing.Point(645, 173)
        Me.txtFhyo5_2Kingaku25C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25C.Name = "txtFhyo5_2Kingaku25C"
        Me.txtFhyo5_2Kingaku25C.ReadOnly = True
        Me.txtFhyo5_2Kingaku25C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku25C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25C.TabIndex = 107
        Me.txtFhyo5_2Kingaku25C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku25C.Value = Nothing
        '
        'txtFhyo5_2Kingaku25B
        '
        Me.txtFhyo5_2Kingaku25B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku25B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25B.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo5_2Kingaku25B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25B.Location = New System.Drawing.Point(502, 173)
        Me.txtFhyo5_2Kingaku25B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25B.Name = "txtFhyo5_2Kingaku25B"
        Me.txtFhyo5_2Kingaku25B.ReadOnly = True
        Me.txtFhyo5_2Kingaku25B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku25B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25B.TabIndex = 106
        Me.txtFhyo5_2Kingaku25B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku25B.Value = Nothing
        '
        'txtFhyo5_2Kingaku25A
        '
        Me.txtFhyo5_2Kingaku25A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku25A.ClearAction = GrapeCity.Win.Input.ClearAction.BlankValue
        Me.txtFhyo5_2Kingaku25A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku25A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku25A.Location = New System.Drawing.Point(359, 173)
        Me.txtFhyo5_2Kingaku25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku25A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku25A.Name = "txtFhyo5_2Kingaku25A"
        Me.txtFhyo5_2Kingaku25A.ReadOnly = True
        Me.txtFhyo5_2Kingaku25A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.ZenHankakuShort, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku25A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku25A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku25A.TabIndex = 105
        Me.txtFhyo5_2Kingaku25A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku25A.Value = Nothing
        '
        'lblFhyo5_2Kingaku25No
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku25No.Appearance = appearance18
        Me.lblFhyo5_2Kingaku25No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku25No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku25No.Location = New System.Drawing.Point(338, 166)
        Me.lblFhyo5_2Kingaku25No.Name = "lblFhyo5_2Kingaku25No"
        Me.lblFhyo5_2Kingaku25No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku25No.TabIndex = 45
        Me.lblFhyo5_2Kingaku25No.Text = "25"
        '
        'lblFhyo5_2Kingaku25x2
        '
        Me.lblFhyo5_2Kingaku25x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku25x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku25x2.Location = New System.Drawing.Point(15, 188)
        Me.lblFhyo5_2Kingaku25x2.Name = "lblFhyo5_2Kingaku25x2"
        Me.lblFhyo5_2Kingaku25x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku25x2.TabIndex = 41
        Me.lblFhyo5_2Kingaku25x2.Text = "(⑦F+⑪F)/⑥F ≧75%"
        '
        'lblFhyo5_2Kingaku25x4
        '
        Me.lblFhyo5_2Kingaku25x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

End Class
