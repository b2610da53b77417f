Partial Public Class frmShz10PerFuhyo51
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'フォームの初期化
#Region " コンポーネント デザイナ生成コード "

    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart7()
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        
        '
        'lblFhyo5_1Kingaku24NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku24NoMaruKigo.Location = New System.Drawing.Point(339, 135)
        Me.lblFhyo5_1Kingaku24NoMaruKigo.Name = "lblFhyo5_1Kingaku24NoMaruKigo"
        Me.lblFhyo5_1Kingaku24NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku24NoMaruKigo.TabIndex = 782
        Me.lblFhyo5_1Kingaku24NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku24NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_1Kingaku23NoMaruKigo
        '
        Me.lblFhyo5_1Kingaku23NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_1Kingaku23NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_1Kingaku23NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_1Kingaku23NoMaruKigo.Location = New System.Drawing.Point(339, 98)
        Me.lblFhyo5_1Kingaku23NoMaruKigo.Name = "lblFhyo5_1Kingaku23NoMaruKigo"
        Me.lblFhyo5_1Kingaku23NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_1Kingaku23NoMaruKigo.TabIndex = 781
        Me.lblFhyo5_1Kingaku23NoMaruKigo.TabStop = False
        Me.lblFhyo5_1Kingaku23NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtFhyo5_1Kingaku34E
        '
        Me.txtFhyo5_1Kingaku34E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku34E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku34E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndUndoText
        Me.txtFhyo5_1Kingaku34E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku34E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku34E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku34E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku34E.Location = New System.Drawing.Point(645, 542)
        Me.txtFhyo5_1Kingaku34E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku34E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku34E.Name = "txtFhyo5_1Kingaku34E"
        Me.txtFhyo5_1Kingaku34E.ReadOnly = True
        Me.txtFhyo5_1Kingaku34E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CalculatorAddition, GrapeCity.Win.Input.KeyActions.CalculatorSubtraction, GrapeCity.Win.Input.KeyActions.CalculatorMultiplication, GrapeCity.Win.Input.KeyActions.CalculatorDivision, GrapeCity.Win.Input.KeyActions.NextLine, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo5_1Kingaku34E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku34E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku34E.TabIndex = 149
        Me.txtFhyo5_1Kingaku34E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku34E.Value = Nothing
        '
        'txtFhyo5_1Kingaku34D
        '
        Me.txtFhyo5_1Kingaku34D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku34D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku34D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndUndoText
        Me.txtFhyo5_1Kingaku34D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku34D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku34D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku34D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku34D.Location = New System.Drawing.Point(502, 542)
        Me.txtFhyo5_1Kingaku34D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku34D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku34D.Name = "txtFhyo5_1Kingaku34D"
        Me.txtFhyo5_1Kingaku34D.ReadOnly = True
        Me.txtFhyo5_1Kingaku34D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CalculatorAddition, GrapeCity.Win.Input.KeyActions.CalculatorSubtraction, GrapeCity.Win.Input.KeyActions.CalculatorMultiplication, GrapeCity.Win.Input.KeyActions.CalculatorDivision, GrapeCity.Win.Input.KeyActions.NextLine, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo5_1Kingaku34D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku34D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku34D.TabIndex = 148
        Me.txtFhyo5_1Kingaku34D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku34D.Value = Nothing
        '
        'lblFhyo5_1Kingaku34No
        '
        Appearance247.TextHAlignAsString = "Center"
        Appearance247.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku34No.Appearance = Appearance247
        Me.lblFhyo5_1Kingaku34No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku34No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku34No.Location = New System.Drawing.Point(338, 535)
        Me.lblFhyo5_1Kingaku34No.Name = "lblFhyo5_1Kingaku34No"
        Me.lblFhyo5_1Kingaku34No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku34No.TabIndex = 105
        Me.lblFhyo5_1Kingaku34No.Text = "34"
        '
        'lblFhyo5_1Kingaku34x2
        '
        Me.lblFhyo5_1Kingaku34x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku34x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku34x2.Location = New System.Drawing.Point(15, 557)
        Me.lblFhyo5_1Kingaku34x2.Name = "lblFhyo5_1Kingaku34x2"
        Me.lblFhyo5_1Kingaku34x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku34x2.TabIndex = 101
        Me.lblFhyo5_1Kingaku34x2.Text = "(⑩F+⑪F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku34x4
        '
        Me.lblFhyo5_1Kingaku34x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku34x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku34x4.Location = New System.Drawing.Point(188, 541)
        Me.lblFhyo5_1Kingaku34x4.Name = "lblFhyo5_1Kingaku34x4"
        Me.lblFhyo5_1Kingaku34x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku34x4.TabIndex = 103
        Me.lblFhyo5_1Kingaku34x4.Text = "⑰×60%＋(⑬－⑰)×50%"
        '
        'lblFhyo5_1Kingaku34x5
        '
        Me.lblFhyo5_1Kingaku34x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku34x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku34x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku34x5.Location = New System.Drawing.Point(186, 558)
        Me.lblFhyo5_1Kingaku34x5.Name = "lblFhyo5_1Kingaku34x5"
        Me.lblFhyo5_1Kingaku34x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku34x5.TabIndex = 104
        Me.lblFhyo5_1Kingaku34x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku34x3
        '
        Me.lblFhyo5_1Kingaku34x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku34x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku34x3.Location = New System.Drawing.Point(161, 552)
        Me.lblFhyo5_1Kingaku34x3.Name = "lblFhyo5_1Kingaku34x3"
        Me.lblFhyo5_1Kingaku34x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku34x3.TabIndex = 102
        Me.lblFhyo5_1Kingaku34x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku34x1
        '
        Me.lblFhyo5_1Kingaku34x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku34x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku34x1.Location = New System.Drawing.Point(2, 541)
        Me.lblFhyo5_1Kingaku34x1.Name = "lblFhyo5_1Kingaku34x1"
        Me.lblFhyo5_1Kingaku34x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku34x1.TabIndex = 100
        Me.lblFhyo5_1Kingaku34x1.Text = "第四種事業及び第五種事業"
        '
        'txtFhyo5_1Kingaku34F
        '
        Me.txtFhyo5_1Kingaku34F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku34F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku34F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndUndoText
        Me.txtFhyo5_1Kingaku34F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku34F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku34F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku34F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku34F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku34F.Location = New System.Drawing.Point(788, 542)
        Me.txtFhyo5_1Kingaku34F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku34F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku34F.Name = "txtFhyo5_1Kingaku34F"
        Me.txtFhyo5_1Kingaku34F.ReadOnly = True
        Me.txtFhyo5_1Kingaku34F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CalculatorAddition, GrapeCity.Win.Input.KeyActions.CalculatorSubtraction, GrapeCity.Win.Input.KeyActions.CalculatorMultiplication, GrapeCity.Win.Input.KeyActions.CalculatorDivision, GrapeCity.Win.Input.KeyActions.NextLine, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo5_1Kingaku34F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku34F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku34F.TabIndex = 150
        Me.txtFhyo5_1Kingaku34F.TabStop = False
        Me.txtFhyo5_1Kingaku34F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku34F.Value = Nothing
        '
        'txtFhyo5_1Kingaku32E
        '
        Me.txtFhyo5_1Kingaku32E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku32E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku32E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndUndoText
        Me.txtFhyo5_1Kingaku32E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku32E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku32E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku32E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku32E.Location = New System.Drawing.Point(645, 460)
        Me.txtFhyo5_1Kingaku32E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku32E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku32E.Name = "txtFhyo5_1Kingaku32E"
        Me.txtFhyo5_1Kingaku32E.ReadOnly = True
        Me.txtFhyo5_1Kingaku32E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CalculatorAddition, GrapeCity.Win.Input.KeyActions.CalculatorSubtraction, GrapeCity.Win.Input.KeyActions.CalculatorMultiplication, GrapeCity.Win.Input.KeyActions.CalculatorDivision, GrapeCity.Win.Input.KeyActions.NextLine, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo5_1Kingaku32E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku32E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku32E.TabIndex = 141
        Me.txtFhyo5_1Kingaku32E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku32E.Value = Nothing
        '
        'txtFhyo5_1Kingaku32D
        '
        Me.txtFhyo5_1Kingaku32D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku32D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku32D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndUndoText
        Me.txtFhyo5_1Kingaku32D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku32D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku32D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku32D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku32D.Location = New System.Drawing.Point(502, 460)
        Me.txtFhyo5_1Kingaku32D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku32D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku32D.Name = "txtFhyo5_1Kingaku32D"
        Me.txtFhyo5_1Kingaku32D.ReadOnly = True
        Me.txtFhyo5_1Kingaku32D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CalculatorAddition, GrapeCity.Win.Input.KeyActions.CalculatorSubtraction, GrapeCity.Win.Input.KeyActions.CalculatorMultiplication, GrapeCity.Win.Input.KeyActions.CalculatorDivision, GrapeCity.Win.Input.KeyActions.NextLine, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo5_1Kingaku32D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku32D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku32D.TabIndex = 140
        Me.txtFhyo5_1Kingaku32D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku32D.Value = Nothing
        '
        'lblFhyo5_1Kingaku32No
        '
        Appearance248.TextHAlignAsString = "Center"
        Appearance248.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku32No.Appearance = Appearance248
        Me.lblFhyo5_1Kingaku32No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku32No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku32No.Location = New System.Drawing.Point(338, 453)
        Me.lblFhyo5_1Kingaku32No.Name = "lblFhyo5_1Kingaku32No"
        Me.lblFhyo5_1Kingaku32No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku32No.TabIndex = 95
        Me.lblFhyo5_1Kingaku32No.Text = "32"
        '
        'lblFhyo5_1Kingaku32x2
        '
        Me.lblFhyo5_1Kingaku32x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku32x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku32x2.Location = New System.Drawing.Point(15, 475)
        Me.lblFhyo5_1Kingaku32x2.Name = "lblFhyo5_1Kingaku32x2"
        Me.lblFhyo5_1Kingaku32x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku32x2.TabIndex = 91
        Me.lblFhyo5_1Kingaku32x2.Text = "(⑨F+⑪F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku32x4
        '
        Me.lblFhyo5_1Kingaku32x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku32x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku32x4.Location = New System.Drawing.Point(188, 459)
        Me.lblFhyo5_1Kingaku32x4.Name = "lblFhyo5_1Kingaku32x4"
        Me.lblFhyo5_1Kingaku32x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku32x4.TabIndex = 93
        Me.lblFhyo5_1Kingaku32x4.Text = "⑯×70%＋(⑬－⑯)×50%"
        '
        'lblFhyo5_1Kingaku32x5
        '
        Me.lblFhyo5_1Kingaku32x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku32x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku32x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku32x5.Location = New System.Drawing.Point(186, 476)
        Me.lblFhyo5_1Kingaku32x5.Name = "lblFhyo5_1Kingaku32x5"
        Me.lblFhyo5_1Kingaku32x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku32x5.TabIndex = 94
        Me.lblFhyo5_1Kingaku32x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku32x3
        '
        Me.lblFhyo5_1Kingaku32x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku32x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku32x3.Location = New System.Drawing.Point(161, 470)
        Me.lblFhyo5_1Kingaku32x3.Name = "lblFhyo5_1Kingaku32x3"
        Me.lblFhyo5_1Kingaku32x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku32x3.TabIndex = 92
        Me.lblFhyo5_1Kingaku32x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku32x1
        '
        Me.lblFhyo5_1Kingaku32x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku32x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku32x1.Location = New System.Drawing.Point(2, 459)
        Me.lblFhyo5_1Kingaku32x1.Name = "lblFhyo5_1Kingaku32x1"
        Me.lblFhyo5_1Kingaku32x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku32x1.TabIndex = 90
        Me.lblFhyo5_1Kingaku32x1.Text = "第三種事業及び第五種事業"
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ConfirmationFrom
        Me.JalnorexLine96.Location = New System.Drawing.Point(0, 411)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine96.TabIndex = 780
        Me.JalnorexLine96.TabStop = False
        '
        'txtFhyo5_1Kingaku32F
        '
        Me.txtFhyo5_1Kingaku32F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku32F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku32F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndUndoText
        Me.txtFhyo5_1Kingaku32F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku32F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku32F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku32F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku32F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku32F.Location = New System.Drawing.Point(788, 460)
        Me.txtFhyo5_1Kingaku32F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku32F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku32F.Name = "txtFhyo5_1Kingaku32F"
        Me.txtFhyo5_1Kingaku32F.ReadOnly = True
        Me.txtFhyo5_1Kingaku32F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CalculatorAddition, GrapeCity.Win.Input.KeyActions.CalculatorSubtraction, GrapeCity.Win.Input.KeyActions.CalculatorMultiplication, GrapeCity.Win.Input.KeyActions.CalculatorDivision, GrapeCity.Win.Input.KeyActions.NextLine, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo5_1Kingaku32F.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku32F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku32F.TabIndex = 142
        Me.txtFhyo5_1Kingaku32F.TabStop = False
        Me.txtFhyo5_1Kingaku32F.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku32F.Value = Nothing
        '
        'txtFhyo5_1Kingaku31E
        '
        Me.txtFhyo5_1Kingaku31E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku31E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku31E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndUndoText
        Me.txtFhyo5_1Kingaku31E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku31E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku31E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku31E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku31E.Location = New System.Drawing.Point(645, 419)
        Me.txtFhyo5_1Kingaku31E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku31E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku31E.Name = "txtFhyo5_1Kingaku31E"
        Me.txtFhyo5_1Kingaku31E.ReadOnly = True
        Me.txtFhyo5_1Kingaku31E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CalculatorAddition, GrapeCity.Win.Input.KeyActions.CalculatorSubtraction, GrapeCity.Win.Input.KeyActions.CalculatorMultiplication, GrapeCity.Win.Input.KeyActions.CalculatorDivision, GrapeCity.Win.Input.KeyActions.NextLine, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo5_1Kingaku31E.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku31E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku31E.TabIndex = 137
        Me.txtFhyo5_1Kingaku31E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku31E.Value = Nothing
        '
        'txtFhyo5_1Kingaku31D
        '
        Me.txtFhyo5_1Kingaku31D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_1Kingaku31D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku31D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndUndoText
        Me.txtFhyo5_1Kingaku31D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku31D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku31D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku31D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku31D.Location = New System.Drawing.Point(502, 419)
        Me.txtFhyo5_1Kingaku31D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_1Kingaku31D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_1Kingaku31D.Name = "txtFhyo5_1Kingaku31D"
        Me.txtFhyo5_1Kingaku31D.ReadOnly = True
        Me.txtFhyo5_1Kingaku31D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CalculatorAddition, GrapeCity.Win.Input.KeyActions.CalculatorSubtraction, GrapeCity.Win.Input.KeyActions.CalculatorMultiplication, GrapeCity.Win.Input.KeyActions.CalculatorDivision, GrapeCity.Win.Input.KeyActions.NextLine, GrapeCity.Win.Input.KeyActions.PreviousLine})
        Me.txtFhyo5_1Kingaku31D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_1Kingaku31D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku31D.TabIndex = 136
        Me.txtFhyo5_1Kingaku31D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_1Kingaku31D.Value = Nothing
        '
        'lblFhyo5_1Kingaku31No
        '
        Appearance250.TextHAlignAsString = "Center"
        Appearance250.TextVAlignAsString = "Middle"
        Me.lblFhyo5_1Kingaku31No.Appearance = Appearance250
        Me.lblFhyo5_1Kingaku31No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku31No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_1Kingaku31No.Location = New System.Drawing.Point(338, 412)
        Me.lblFhyo5_1Kingaku31No.Name = "lblFhyo5_1Kingaku31No"
        Me.lblFhyo5_1Kingaku31No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_1Kingaku31No.TabIndex = 85
        Me.lblFhyo5_1Kingaku31No.Text = "31"
        '
        'lblFhyo5_1Kingaku31x2
        '
        Me.lblFhyo5_1Kingaku31x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku31x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku31x2.Location = New System.Drawing.Point(15, 434)
        Me.lblFhyo5_1Kingaku31x2.Name = "lblFhyo5_1Kingaku31x2"
        Me.lblFhyo5_1Kingaku31x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_1Kingaku31x2.TabIndex = 81
        Me.lblFhyo5_1Kingaku31x2.Text = "(⑨F+⑩F)/⑥F ≧75%"
        '
        'lblFhyo5_1Kingaku31x4
        '
        Me.lblFhyo5_1Kingaku31x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku31x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_1Kingaku31x4.Location = New System.Drawing.Point(188, 418)
        Me.lblFhyo5_1Kingaku31x4.Name = "lblFhyo5_1Kingaku31x4"
        Me.lblFhyo5_1Kingaku31x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku31x4.TabIndex = 83
        Me.lblFhyo5_1Kingaku31x4.Text = "⑯×70%＋(⑬－⑯)×60%"
        '
        'lblFhyo5_1Kingaku31x5
        '
        Me.lblFhyo5_1Kingaku31x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku31x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku31x5.JustifyFull = True
        Me.lblFhyo5_1Kingaku31x5.Location = New System.Drawing.Point(186, 435)
        Me.lblFhyo5_1Kingaku31x5.Name = "lblFhyo5_1Kingaku31x5"
        Me.lblFhyo5_1Kingaku31x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_1Kingaku31x5.TabIndex = 84
        Me.lblFhyo5_1Kingaku31x5.Text = "　⑬　"
        '
        'lblFhyo5_1Kingaku31x3
        '
        Me.lblFhyo5_1Kingaku31x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku31x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku31x3.Location = New System.Drawing.Point(161, 429)
        Me.lblFhyo5_1Kingaku31x3.Name = "lblFhyo5_1Kingaku31x3"
        Me.lblFhyo5_1Kingaku31x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_1Kingaku31x3.TabIndex = 82
        Me.lblFhyo5_1Kingaku31x3.Text = "④×"
        '
        'lblFhyo5_1Kingaku31x1
        '
        Me.lblFhyo5_1Kingaku31x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_1Kingaku31x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_1Kingaku31x1.Location = New System.Drawing.Point(2, 418)
        Me.lblFhyo5_1Kingaku31x1.Name = "lblFhyo5_1Kingaku31x1"
        Me.lblFhyo5_1Kingaku31x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_1Kingaku31x1.TabIndex = 80
        Me.lblFhyo5_1Kingaku31x1.Text = "第三種事業及び第四種事業"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ConfirmationFrom
        Me.JalnorexLine95.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine95.TabIndex = 769
        Me.JalnorexLine95.TabStop = False
        '
        'txtFhyo5_1Kingaku31F
        '
        Me.txtFhyo5_1Kingaku31F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku31F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_1Kingaku31F.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAndUndoText
        Me.txtFhyo5_1Kingaku31F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_1Kingaku31F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku31F.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Automatic, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_1Kingaku31F.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_1Kingaku31F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_1Kingaku31F.Location = New System.Drawing.Point(788, 419)
        Me.txtFhyo5_1Kingaku31F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    End Sub

#End Region

End Class
