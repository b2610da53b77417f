Partial Public Class frmShz10PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim appearance1 As New Infragistics.Win.Appearance()
        Dim appearance2 As New Infragistics.Win.Appearance()
        Dim appearance3 As New Infragistics.Win.Appearance()
        Dim appearance4 As New Infragistics.Win.Appearance()
        Dim appearance5 As New Infragistics.Win.Appearance()
        Dim appearance6 As New Infragistics.Win.Appearance()
        Dim appearance7 As New Infragistics.Win.Appearance()
        Dim appearance8 As New Infragistics.Win.Appearance()
        Dim appearance9 As New Infragistics.Win.Appearance()
        Dim appearance10 As New Infragistics.Win.Appearance()
        Dim appearance11 As New Infragistics.Win.Appearance()
        '
        'lblFhyo5_2Kingaku21NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku21NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku21NoMaruKigo.TabIndex = 1798
        Me.lblFhyo5_2Kingaku21NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku21NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblInput3Sub3x3x1KbnAUnit1
        '
        Me.lblInput3Sub3x3x1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnAUnit1.Location = New System.Drawing.Point(484, 45)
        Me.lblInput3Sub3x3x1KbnAUnit1.Name = "lblInput3Sub3x3x1KbnAUnit1"
        Me.lblInput3Sub3x3x1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnAUnit1.TabIndex = 1796
        Me.lblInput3Sub3x3x1KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnBUnit1
        '
        Me.lblInput3Sub3x3x1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnBUnit1.Location = New System.Drawing.Point(627, 45)
        Me.lblInput3Sub3x3x1KbnBUnit1.Name = "lblInput3Sub3x3x1KbnBUnit1"
        Me.lblInput3Sub3x3x1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnBUnit1.TabIndex = 1795
        Me.lblInput3Sub3x3x1KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnCUnit1
        '
        Me.lblInput3Sub3x3x1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnCUnit1.Location = New System.Drawing.Point(770, 45)
        Me.lblInput3Sub3x3x1KbnCUnit1.Name = "lblInput3Sub3x3x1KbnCUnit1"
        Me.lblInput3Sub3x3x1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnCUnit1.TabIndex = 1794
        Me.lblInput3Sub3x3x1KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnXUnit1
        '
        Me.lblInput3Sub3x3x1KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnXUnit1.Location = New System.Drawing.Point(913, 45)
        Me.lblInput3Sub3x3x1KbnXUnit1.Name = "lblInput3Sub3x3x1KbnXUnit1"
        Me.lblInput3Sub3x3x1KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnXUnit1.TabIndex = 1793
        Me.lblInput3Sub3x3x1KbnXUnit1.Text = "円"
        '
        'txtFhyo5_2Kingaku21C
        '
        Me.txtFhyo5_2Kingaku21C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku21C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku21C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku21C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku21C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21C.Location = New System.Drawing.Point(645, 57)
        Me.txtFhyo5_2Kingaku21C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku21C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku21C.Name = "txtFhyo5_2Kingaku21C"
        Me.txtFhyo5_2Kingaku21C.ReadOnly = True
        Me.txtFhyo5_2Kingaku21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku21C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku21C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21C.TabIndex = 91
        Me.txtFhyo5_2Kingaku21C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku21C.Value = Nothing
        '
        'txtFhyo5_2Kingaku21B
        '
        Me.txtFhyo5_2Kingaku21B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku21B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku21B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku21B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21B.Location = New System.Drawing.Point(502, 57)
        Me.txtFhyo5_2Kingaku21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku21B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku21B.Name = "txtFhyo5_2Kingaku21B"
        Me.txtFhyo5_2Kingaku21B.ReadOnly = True
        Me.txtFhyo5_2Kingaku21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku21B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21B.TabIndex = 90
        Me.txtFhyo5_2Kingaku21B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku21B.Value = Nothing
        '
        'txtFhyo5_2Kingaku21A
        '
        Me.txtFhyo5_2Kingaku21A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku21A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku21A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21A.Location = New System.Drawing.Point(359, 57)
        Me.txtFhyo5_2Kingaku21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku21A.Name = "txtFhyo5_2Kingaku21A"
        Me.txtFhyo5_2Kingaku21A.ReadOnly = True
        Me.txtFhyo5_2Kingaku21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku21A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21A.TabIndex = 89
        Me.txtFhyo5_2Kingaku21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku21A.Value = Nothing
        '
        'txtFhyo5_2Kingaku21X
        '
        Me.txtFhyo5_2Kingaku21X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku21X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku21X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku21X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku21X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku21X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku21X.Location = New System.Drawing.Point(788, 57)
        Me.txtFhyo5_2Kingaku21X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku21X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku21X.Name = "txtFhyo5_2Kingaku21X"
        Me.txtFhyo5_2Kingaku21X.ReadOnly = True
        Me.txtFhyo5_2Kingaku21X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku21X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku21X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku21X.TabIndex = 92
        Me.txtFhyo5_2Kingaku21X.TabStop = False
        Me.txtFhyo5_2Kingaku21X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku21X.Value = Nothing
        '
        'lblFhyo5_2Kingaku21No
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku21No.Appearance = appearance1
        Me.lblFhyo5_2Kingaku21No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku21No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku21No.Location = New System.Drawing.Point(338, 44)
        Me.lblFhyo5_2Kingaku21No.Name = "lblFhyo5_2Kingaku21No"
        Me.lblFhyo5_2Kingaku21No.Size = New System.Drawing.Size(18, 39)
        Me.lblFhyo5_2Kingaku21No.TabIndex = 11
        Me.lblFhyo5_2Kingaku21No.Text = "21"
        '
        'Essamline67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.W_
        Me.JalnorexLine67.Location = New System.Drawing.Point(336, 43)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine67.TabIndex = 65
        Me.JalnorexLine67.TabStop = False
        '
        'lblInput3Sub3x3x1KbnX2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1KbnX2.Appearance = appearance2
        Me.lblInput3Sub3x3x1KbnX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnX2.Location = New System.Drawing.Point(787, 22)
        Me.lblInput3Sub3x3x1KbnX2.Name = "lblInput3Sub3x3x1KbnX2"
        Me.lblInput3Sub3x3x1KbnX2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnX2.TabIndex = 8
        Me.lblInput3Sub3x3x1KbnX2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x3x1KbnX1
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x1KbnX1.Appearance = appearance3
        Me.lblInput3Sub3x3x1KbnX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnX1.Location = New System.Drawing.Point(787, 2)
        Me.lblInput3Sub3x3x1KbnX1.Name = "lblInput3Sub3x3x1KbnX1"
        Me.lblInput3Sub3x3x1KbnX1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnX1.TabIndex = 7
        Me.lblInput3Sub3x3x1KbnX1.Text = "旧税率分小計 Ｘ"
        '
        'lblInput3Sub3x3x1KbnC2
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1KbnC2.Appearance = appearance4
        Me.lblInput3Sub3x3x1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnC2.Location = New System.Drawing.Point(645, 22)
        Me.lblInput3Sub3x3x1KbnC2.Name = "lblInput3Sub3x3x1KbnC2"
        Me.lblInput3Sub3x3x1KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnC2.TabIndex = 6
        Me.lblInput3Sub3x3x1KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x3x1KbnC1
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x1KbnC1.Appearance = appearance5
        Me.lblInput3Sub3x3x1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnC1.Location = New System.Drawing.Point(645, 2)
        Me.lblInput3Sub3x3x1KbnC1.Name = "lblInput3Sub3x3x1KbnC1"
        Me.lblInput3Sub3x3x1KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnC1.TabIndex = 5
        Me.lblInput3Sub3x3x1KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x3x1KbnB2
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1KbnB2.Appearance = appearance6
        Me.lblInput3Sub3x3x1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnB2.Location = New System.Drawing.Point(502, 22)
        Me.lblInput3Sub3x3x1KbnB2.Name = "lblInput3Sub3x3x1KbnB2"
        Me.lblInput3Sub3x3x1KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnB2.TabIndex = 4
        Me.lblInput3Sub3x3x1KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x3x1KbnB1
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x1KbnB1.Appearance = appearance7
        Me.lblInput3Sub3x3x1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnB1.Location = New System.Drawing.Point(502, 2)
        Me.lblInput3Sub3x3x1KbnB1.Name = "lblInput3Sub3x3x1KbnB1"
        Me.lblInput3Sub3x3x1KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnB1.TabIndex = 3
        Me.lblInput3Sub3x3x1KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub3x3x1KbnA2
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1KbnA2.Appearance = appearance8
        Me.lblInput3Sub3x3x1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnA2.Location = New System.Drawing.Point(359, 22)
        Me.lblInput3Sub3x3x1KbnA2.Name = "lblInput3Sub3x3x1KbnA2"
        Me.lblInput3Sub3x3x1KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnA2.TabIndex = 2
        Me.lblInput3Sub3x3x1KbnA2.Text = "Ａ"
        '
        'Essamline68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.W_
        Me.JalnorexLine68.Location = New System.Drawing.Point(785, 0)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine68.TabIndex = 55
        Me.JalnorexLine68.TabStop = False
        '
        'Essamline69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.W_
        Me.JalnorexLine69.Location = New System.Drawing.Point(642, 0)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine69.TabIndex = 54
        Me.JalnorexLine69.TabStop = False
        '
        'lblInput3Sub3x3x1KbnA1
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x1KbnA1.Appearance = appearance9
        Me.lblInput3Sub3x3x1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnA1.Location = New System.Drawing.Point(359, 2)
        Me.lblInput3Sub3x3x1KbnA1.Name = "lblInput3Sub3x3x1KbnA1"
        Me.lblInput3Sub3x3x1KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnA1.TabIndex = 1
        Me.lblInput3Sub3x3x1KbnA1.Text = "税率３％適用分"
        '
        'Essamline70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.W_
        Me.JalnorexLine70.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine70.TabIndex = 53
        Me.JalnorexLine70.TabStop = False
        '
        'lblInput3Sub3x3x1Keisanshiki1
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x1Keisanshiki1.Appearance = appearance10
        Me.lblInput3Sub3x3x1Keisanshiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1Keisanshiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1Keisanshiki1.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x1Keisanshiki1.Name = "lblInput3Sub3x3x1Keisanshiki1"
        Me.lblInput3Sub3x3x1Keisanshiki1.Size = New System.Drawing.Size(354, 20)
        Me.lblInput3Sub3x3x1Keisanshiki1.TabIndex = 0
        Me.lblInput3Sub3x3x1Keisanshiki1.Text = "控除対象仕入税額の計算式区分"
        '
        'Essamline71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.W_
        Me.JalnorexLine71.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine71.TabIndex = 51
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.E_
        Me.JalnorexLine72.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(927, 1)
        Me.JalnorexLine72.TabIndex = 52
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.W_
        Me.JalnorexLine73.LineWidth = 2
        Me.JalnorexLine73.Location = New System.Drawing.Point(927, 2)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine73.TabIndex = 3
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.E_
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine74.TabIndex = 16
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.E_
        Me.JalnorexLine75.LineWidth = 2
        Me.JalnorexLine75.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine75.TabIndex = 1
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.W_
        Me.JalnorexLine76.LineWidth = 2
        Me.JalnorexLine76.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(2, 86)
        Me.JalnorexLine76.TabIndex = 0
        Me.JalnorexLine76.TabStop = False
        '
        'lblInput3Sub3x1SubTitle
        '
        Me.lblInput3Sub3x1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1SubTitle.Location = New System.Drawing.Point(20, 1362)
        Me.lblInput3Sub3x1SubTitle.Name = "lblInput3Sub3x1SubTitle"
        Me.lblInput3Sub3x1SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x1SubTitle.TabIndex = 7
        Me.lblInput3Sub3x1SubTitle.Text = "イ 原則計算を適用する場合"
        '
        'lblMinusComment_2
        '
        Me.lblMinusComment_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblMinusComment_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinusComment_2.Location = New System.Drawing.Point(8, 1310)
        Me.lblMinusComment_2.Name = "lblMinusComment_2"
        Me.lblMinusComment_2.Size = New System.Drawing.Size(610, 16)
        Me.lblMinusComment_2.TabIndex = 6
        Me.lblMinusComment_2.Text = "　なお、印刷の際は2段書きで上段に0円、下段の括弧内にマイナス金額を出力します。"
        '
        'lblMinusComment_1
        '
        Me.lblMinusComment_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblMinusComment_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinusComment_1.Location = New System.Drawing.Point(8, 1291)
        Me.lblMinusComment_1.Name = "lblMinusComment_1"
        Me.lblMinusComment_1.Size = New System.Drawing.Size(464, 16)
        Me.lblMinusComment_1.TabIndex = 6
        Me.lblMinusComment_1.Text = "※マイナス金額は0円として扱われます。"
        '
        'lblInput3Sub3SubTitle
        '
        Me.lblInput3Sub3SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3SubTitle.Location = New System.Drawing.Point(8, 1340)
        Me.lblInput3Sub3SubTitle.Name = "lblInput3Sub3SubTitle"
        Me.lblInput3Sub3SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3SubTitle.TabIndex = 6
        Me.lblInput3Sub3SubTitle.Text = "(3) 控除対象仕入税額の計算式区分の明細"
        '
        'pnlInput3Sub3x1
        '
        Me.pnlInput3Sub3x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoR)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoRB)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoLB)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku20x3)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku20x1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoRT)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoLT)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lnKikkoKakkoL)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine41)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku20No)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblFhyo5_2Kingaku20x2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnAUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnBUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnCUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnXUnit1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku20C)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku20B)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku20A)
        Me.pnlInput3Sub3x1.Controls.Add(Me.txtFhyo5_2Kingaku20X)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnX2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnX1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnC2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnC1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnB2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnB1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnA2)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine58)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine59)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub3x1KbnA1)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine60)
        Me.pnlInput3Sub3x1.Controls.Add(Me.lblInput3Sub1x1Keisanshiki)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine62)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine63)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine64)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine65)
        Me.pnlInput3Sub3x1.Controls.Add(Me.JalnorexLine66)
        Me.pnlInput3Sub3x1.Location = New System.Drawing.Point(1, 1378)
        Me.pnlInput3Sub3x1.Name = "pnlInput3Sub3x1"
        Me.pnlInput3Sub3x1.Size = New System.Drawing.Size(929, 86)
        Me.pnlInput3Sub3x1.TabIndex = 6
        '
        'lnKikkoKakkoR
        '
        Me.lnKikkoKakkoR.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoR.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.W_
        Me.lnKikkoKakkoR.Location = New System.Drawing.Point(324, 52)
        Me.lnKikkoKakkoR.Name = "lnKikkoKakkoR"
        Me.lnKikkoKakkoR.Size = New System.Drawing.Size(1, 26)
        Me.lnKikkoKakkoR.TabIndex = 1796
        Me.lnKikkoKakkoR.TabStop = False
        '
        'lnKikkoKakkoRB
        '
        Me.lnKikkoKakkoRB.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoRB.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TR
        Me.lnKikkoKakkoRB.Location = New System.Drawing.Point(321, 76)
        Me.lnKikkoKakkoRB.Name = "lnKikkoKakkoRB"
        Me.lnKikkoKakkoRB.Size = New System.Drawing.Size(4, 4)
        Me.lnKikkoKakkoRB.TabIndex = 1797
        Me.lnKikkoKakkoRB.TabStop = False
        '
        'lnKikkoKakkoLB
        '
        Me.lnKikkoKakkoLB.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnKikkoKakkoLB.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TL
        Me.lnKikkoKakkoLB.Location = New System.Drawing.Point(77, 76)
        Me.lnKikkoKakkoLB.Name = "lnKikkoKakkoLB"
        Me.lnKikkoKakkoLB.Size = New System.Drawing.Size(4, 4)
        Me.lnKikkoKakkoLB.TabIndex = 1795
        Me.lnKikkoKakkoLB.TabStop = False
        '
        'lblFhyo5_2Kingaku20x3
        '
        appearance11.TextHAlignAsString = "Center"
        Me.lblFhyo5_2Kingaku20x3.Appearance = appearance11
        Me.lblFhyo5_2Kingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblFhyo5_2Kingaku20x3.JustifyFull = True
        Me.lblFhyo5_2Kingaku20x3.Location = New System.Drawing.Point(78, 65)
        Me.lblFhyo5_2Kingaku20x3.Name = "lblFhyo5_2Kingaku20x3"
        Me.lblFhyo5_2Kingaku20x3.Size = New System.Drawing.Size(377, 15)
        Me.lblFhyo5_2Kingaku20x3.TabIndex = 1791
        Me.lblFhyo5_2Kingaku20x3.Text = "課する仕入れに係る消費税額の合計額）"
        '
    End Sub

End Class
