Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.ComponentModel

Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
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
#Region "Init Part 8"

        '
        'lblFhyo5_2Kingaku20x4
        '
        Me.lblFhyo5_2Kingaku20x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku20x4.Location = New System.Drawing.Point(162, 48)
        Me.lblFhyo5_2Kingaku20x4.Name = "lblFhyo5_2Kingaku20x4"
        Me.lblFhyo5_2Kingaku20x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku20x4.TabIndex = 12
        Me.lblFhyo5_2Kingaku20x4.Text = "⑬×90%＋(⑫－⑬)×80%"
        '
        'lblFhyo5_2Kingaku20x5
        '
        Me.lblFhyo5_2Kingaku20x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku20x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku20x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku20x5.Location = New System.Drawing.Point(162, 67)
        Me.lblFhyo5_2Kingaku20x5.Name = "lblFhyo5_2Kingaku20x5"
        Me.lblFhyo5_2Kingaku20x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku20x5.TabIndex = 14
        Me.lblFhyo5_2Kingaku20x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku20x3
        '
        Me.lblFhyo5_2Kingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku20x3.Location = New System.Drawing.Point(135, 60)
        Me.lblFhyo5_2Kingaku20x3.Name = "lblFhyo5_2Kingaku20x3"
        Me.lblFhyo5_2Kingaku20x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku20x3.TabIndex = 13
        Me.lblFhyo5_2Kingaku20x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku20x1
        '
        Me.lblFhyo5_2Kingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku20x1.Location = New System.Drawing.Point(2, 48)
        Me.lblFhyo5_2Kingaku20x1.Name = "lblFhyo5_2Kingaku20x1"
        Me.lblFhyo5_2Kingaku20x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku20x1.TabIndex = 10
        Me.lblFhyo5_2Kingaku20x1.Text = "第一種及び第二種事業"
        '
        'lblInput3Sub3x2x2SubTitle
        '
        Me.lblInput3Sub3x2x2SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x2SubTitle.Location = New System.Drawing.Point(32, 1478)
        Me.lblInput3Sub3x2x2SubTitle.Name = "lblInput3Sub3x2x2SubTitle"
        Me.lblInput3Sub3x2x2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x2SubTitle.TabIndex = 8
        Me.lblInput3Sub3x2x2SubTitle.Text = "（ロ）２種類の事業で75％以上"
        '
        'lblInput3Sub3x2x1SubTitle
        '
        Me.lblInput3Sub3x2x1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x1SubTitle.Location = New System.Drawing.Point(32, 1358)
        Me.lblInput3Sub3x2x1SubTitle.Name = "lblInput3Sub3x2x1SubTitle"
        Me.lblInput3Sub3x2x1SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x1SubTitle.TabIndex = 9
        Me.lblInput3Sub3x2x1SubTitle.Text = "（イ）１種類の事業で75％以上"
        '
        'lblInput3Sub3x2SubTitle
        '
        Me.lblInput3Sub3x2SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2SubTitle.Location = New System.Drawing.Point(20, 1342)
        Me.lblInput3Sub3x2SubTitle.Name = "lblInput3Sub3x2SubTitle"
        Me.lblInput3Sub3x2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2SubTitle.TabIndex = 8
        Me.lblInput3Sub3x2SubTitle.Text = "ロ 特例計算を適用する場合"
        '
        'pnlInput3Sub3x2x1
        '
        Me.pnlInput3Sub3x2x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnAUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnBUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnCUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnDUnit1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku19C)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku19B)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku19A)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.txtFhyo5_2Kingaku19D)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblKomokuBango19)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine67)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnD2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnD1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnC2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnC1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnB2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnB1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnA2)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine68)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine69)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1KbnA1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine70)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblInput3Sub3x3x1Keisanshiki)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine71)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine72)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine73)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine74)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine75)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.JalnorexLine76)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_2Kingaku19x1)
        Me.pnlInput3Sub3x2x1.Controls.Add(Me.lblFhyo5_2Kingaku19x2)
        Me.pnlInput3Sub3x2x1.Location = New System.Drawing.Point(1, 1374)
        Me.pnlInput3Sub3x2x1.Name = "pnlInput3Sub3x2x1"
        Me.pnlInput3Sub3x2x1.Size = New System.Drawing.Size(903, 86)
        Me.pnlInput3Sub3x2x1.TabIndex = 7
        '
        'lblInput3Sub3x3x1KbnAUnit1
        '
        Me.lblInput3Sub3x3x1KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnAUnit1.Location = New System.Drawing.Point(458, 45)
        Me.lblInput3Sub3x3x1KbnAUnit1.Name = "lblInput3Sub3x3x1KbnAUnit1"
        Me.lblInput3Sub3x3x1KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnAUnit1.TabIndex = 1796
        Me.lblInput3Sub3x3x1KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnBUnit1
        '
        Me.lblInput3Sub3x3x1KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnBUnit1.Location = New System.Drawing.Point(601, 45)
        Me.lblInput3Sub3x3x1KbnBUnit1.Name = "lblInput3Sub3x3x1KbnBUnit1"
        Me.lblInput3Sub3x3x1KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnBUnit1.TabIndex = 1795
        Me.lblInput3Sub3x3x1KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnCUnit1
        '
        Me.lblInput3Sub3x3x1KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnCUnit1.Location = New System.Drawing.Point(744, 45)
        Me.lblInput3Sub3x3x1KbnCUnit1.Name = "lblInput3Sub3x3x1KbnCUnit1"
        Me.lblInput3Sub3x3x1KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnCUnit1.TabIndex = 1794
        Me.lblInput3Sub3x3x1KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x3x1KbnDUnit1
        '
        Me.lblInput3Sub3x3x1KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnDUnit1.Location = New System.Drawing.Point(887, 45)
        Me.lblInput3Sub3x3x1KbnDUnit1.Name = "lblInput3Sub3x3x1KbnDUnit1"
        Me.lblInput3Sub3x3x1KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x1KbnDUnit1.TabIndex = 1793
        Me.lblInput3Sub3x3x1KbnDUnit1.Text = "円"
        '
        'txtFhyo5_2Kingaku19C
        '
        Me.txtFhyo5_2Kingaku19C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku19C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19C.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtFhyo5_2Kingaku19C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19C.Location = New System.Drawing.Point(619, 57)
        Me.txtFhyo5_2Kingaku19C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19C.Name = "txtFhyo5_2Kingaku19C"
        Me.txtFhyo5_2Kingaku19C.ReadOnly = True
        Me.txtFhyo5_2Kingaku19C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku19C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku19C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19C.TabIndex = 84
        Me.txtFhyo5_2Kingaku19C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku19C.Value = Nothing
        '
        'txtFhyo5_2Kingaku19B
        '
        Me.txtFhyo5_2Kingaku19B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku19B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19B.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtFhyo5_2Kingaku19B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19B.Location = New System.Drawing.Point(476, 57)
        Me.txtFhyo5_2Kingaku19B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19B.Name = "txtFhyo5_2Kingaku19B"
        Me.txtFhyo5_2Kingaku19B.ReadOnly = True
        Me.txtFhyo5_2Kingaku19B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku19B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku19B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19B.TabIndex = 83
        Me.txtFhyo5_2Kingaku19B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku19B.Value = Nothing
        '
        'txtFhyo5_2Kingaku19A
        '
        Me.txtFhyo5_2Kingaku19A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19A.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtFhyo5_2Kingaku19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19A.Location = New System.Drawing.Point(333, 57)
        Me.txtFhyo5_2Kingaku19A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19A.Name = "txtFhyo5_2Kingaku19A"
        Me.txtFhyo5_2Kingaku19A.ReadOnly = True
        Me.txtFhyo5_2Kingaku19A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku19A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku19A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19A.TabIndex = 82
        Me.txtFhyo5_2Kingaku19A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku19A.Value = Nothing
        '
        'txtFhyo5_2Kingaku19D
        '
        Me.txtFhyo5_2Kingaku19D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku19D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku19D.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtFhyo5_2Kingaku19D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku19D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku19D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku19D.Location = New System.Drawing.Point(762, 57)
        Me.txtFhyo5_2Kingaku19D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku19D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku19D.Name = "txtFhyo5_2Kingaku19D"
        Me.txtFhyo5_2Kingaku19D.ReadOnly = True
        Me.txtFhyo5_2Kingaku19D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.OverWrite, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku19D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku19D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku19D.TabIndex = 85
        Me.txtFhyo5_2Kingaku19D.TabStop = False
        Me.txtFhyo5_2Kingaku19D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku19D.Value = Nothing
        '
        'lblKomokuBango19
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKomokuBango19.Appearance = Appearance1
        Me.lblKomokuBango19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango19.Location = New System.Drawing.Point(312, 44)
        Me.lblKomokuBango19.Name = "lblKomokuBango19"
        Me.lblKomokuBango19.Size = New System.Drawing.Size(18, 39)
        Me.lblKomokuBango19.TabIndex = 11
        Me.lblKomokuBango19.Text = "⑲"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine67.Location = New System.Drawing.Point(310, 43)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine67.TabIndex = 65
        Me.JalnorexLine67.TabStop = False
        '
        'lblInput3Sub3x3x1KbnD2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1KbnD2.Appearance = Appearance2
        Me.lblInput3Sub3x3x1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnD2.Location = New System.Drawing.Point(762, 22)
        Me.lblInput3Sub3x3x1KbnD2.Name = "lblInput3Sub3x3x1KbnD2"
        Me.lblInput3Sub3x3x1KbnD2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnD2.TabIndex = 8
        Me.lblInput3Sub3x3x1KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x3x1KbnD1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x1KbnD1.Appearance = Appearance3
        Me.lblInput3Sub3x3x1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnD1.Location = New System.Drawing.Point(762, 2)
        Me.lblInput3Sub3x3x1KbnD1.Name = "lblInput3Sub3x3x1KbnD1"
        Me.lblInput3Sub3x3x1KbnD1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnD1.TabIndex = 7
        Me.lblInput3Sub3x3x1KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub3x3x1KbnC2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1KbnC2.Appearance = Appearance4
        Me.lblInput3Sub3x3x1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnC2.Location = New System.Drawing.Point(619, 22)
        Me.lblInput3Sub3x3x1KbnC2.Name = "lblInput3Sub3x3x1KbnC2"
        Me.lblInput3Sub3x3x1KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnC2.TabIndex = 6
        Me.lblInput3Sub3x3x1KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x3x1KbnC1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x1KbnC1.Appearance = Appearance5
        Me.lblInput3Sub3x3x1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnC1.Location = New System.Drawing.Point(619, 2)
        Me.lblInput3Sub3x3x1KbnC1.Name = "lblInput3Sub3x3x1KbnC1"
        Me.lblInput3Sub3x3x1KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnC1.TabIndex = 5
        Me.lblInput3Sub3x3x1KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x3x1KbnB2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1KbnB2.Appearance = Appearance6
        Me.lblInput3Sub3x3x1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnB2.Location = New System.Drawing.Point(476, 22)
        Me.lblInput3Sub3x3x1KbnB2.Name = "lblInput3Sub3x3x1KbnB2"
        Me.lblInput3Sub3x3x1KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnB2.TabIndex = 4
        Me.lblInput3Sub3x3x1KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x3x1KbnB1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x1KbnB1.Appearance = Appearance7
        Me.lblInput3Sub3x3x1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnB1.Location = New System.Drawing.Point(476, 2)
        Me.lblInput3Sub3x3x1KbnB1.Name = "lblInput3Sub3x3x1KbnB1"
        Me.lblInput3Sub3x3x1KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnB1.TabIndex = 3
        Me.lblInput3Sub3x3x1KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub3x3x1KbnA2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1KbnA2.Appearance = Appearance8
        Me.lblInput3Sub3x3x1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnA2.Location = New System.Drawing.Point(333, 22)
        Me.lblInput3Sub3x3x1KbnA2.Name = "lblInput3Sub3x3x1KbnA2"
        Me.lblInput3Sub3x3x1KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnA2.TabIndex = 2
        Me.lblInput3Sub3x3x1KbnA2.Text = "Ａ"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine68.Location = New System.Drawing.Point(759, 0)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine68.TabIndex = 55
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine69.Location = New System.Drawing.Point(616, 0)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine69.TabIndex = 54
        Me.JalnorexLine69.TabStop = False
        '
        'lblInput3Sub3x3x1KbnA1
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x1KbnA1.Appearance = Appearance9
        Me.lblInput3Sub3x3x1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1KbnA1.Location = New System.Drawing.Point(333, 2)
        Me.lblInput3Sub3x3x1KbnA1.Name = "lblInput3Sub3x3x1KbnA1"
        Me.lblInput3Sub3x3x1KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x1KbnA1.TabIndex = 1
        Me.lblInput3Sub3x3x1KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine70.Location = New System.Drawing.Point(473, 0)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine70.TabIndex = 53
        Me.JalnorexLine70.TabStop = False
        '
        'lblInput3Sub3x3x1Keisanshiki
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x1Keisanshiki.Appearance = Appearance10
        Me.lblInput3Sub3x3x1Keisanshiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x1Keisanshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x1Keisanshiki.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x1Keisanshiki.Name = "lblInput3Sub3x3x1Keisanshiki"
        Me.lblInput3Sub3x3x1Keisanshiki.Size = New System.Drawing.Size(328, 40)
        Me.lblInput3Sub3x3x1Keisanshiki.TabIndex = 0
        Me.lblInput3Sub3x3x1Keisanshiki.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine71.Location = New System.Drawing.Point(330, 0)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine71.TabIndex = 51
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine72.TabIndex = 52
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine73.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine73.LineWidth = 2
        Me.JalnorexLine73.Location = New System.Drawing.Point(901, 2)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine73.TabIndex = 3
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine74.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine74.TabIndex = 16
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine75.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine75.LineWidth = 2
        Me.JalnorexLine75.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine75.TabIndex = 1
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine76.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine76.LineWidth = 2
        Me.JalnorexLine76.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(2, 86)
        Me.JalnorexLine76.TabIndex = 0
        Me.JalnorexLine76.TabStop = False
        '
        'lblFhyo5_2Kingaku19x1
        '
        Me.lblFhyo5_2Kingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku19x1.Location = New System.Drawing.Point(2, 50)
        Me.lblFhyo5_2Kingaku19x1.Name = "lblFhyo5_2Kingaku19x1"
        Me.lblFhyo5_2Kingaku19x1.Size = New System.Drawing.Size(304, 14)
        Me.lblFhyo5_2Kingaku19x1.TabIndex = 9
        Me.lblFhyo5_2Kingaku19x1.Text = "（⑦D/⑥D・⑧D/⑥D・⑨D/⑥D・⑩D/⑥D・⑪D/⑥D） ≧75％"
        '
        'lblFhyo5_2Kingaku19x2
        '
        Me.lblFhyo5_2Kingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku19x2.Location = New System.Drawing.Point(2, 64)
        Me.lblFhyo5_2Kingaku19x2.Name = "lblFhyo5_2Kingaku19x2"
        Me.lblFhyo5_2Kingaku19x2.Size = New System.Drawing.Size(304, 14)
        Me.lblFhyo5_2Kingaku19x2.TabIndex = 10
        Me.lblFhyo5_2Kingaku19x2.Text = "　　④×みなし仕入率（90％・80％・70％・60％・50％）"
        '
        'lblInput3Sub3x1SubTitle
        '
        Me.lblInput3Sub3x1SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x1SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x1SubTitle.Location = New System.Drawing.Point(20, 1222)
        Me.lblInput3Sub3x1SubTitle.Name = "lblInput3Sub3x1SubTitle"
        Me.lblInput3Sub3x1SubTitle.Size = New System.Drawing.Size(464, 16)
#End Region
    End Sub

End Class
