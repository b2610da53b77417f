Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblInput3Sub3x2x3SubTitle
        '
        Me.lblInput3Sub3x2x3SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub3x2x3SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x2x3SubTitle.Location = New System.Drawing.Point(20, 1972)
        Me.lblInput3Sub3x2x3SubTitle.Name = "lblInput3Sub3x2x3SubTitle"
        Me.lblInput3Sub3x2x3SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub3x2x3SubTitle.TabIndex = 9
        Me.lblInput3Sub3x2x3SubTitle.Text = "ハ 上記の計算式区分から選択した控除対象仕入税額"
        '
        'Input3Sub3x2x3Panel
        '
        Me.Input3Sub3x2x3Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.txtFhyo5_2Keisanshiki30D)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblFhyo5_2Kingaku30x3)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnAUnit1)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnBUnit1)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnCUnit1)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnDUnit1)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblKomokuBango29MaruKigo2)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblFhyo5_2Kingaku30x1x2)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblFhyo5_2Kingaku30x1x1)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblKomokuBango30MaruKigo)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.txtFhyo5_2Kingaku30C)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.txtFhyo5_2Kingaku30B)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.txtFhyo5_2Kingaku30A)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.txtFhyo5_2Kingaku30D)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine97)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnD2)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnD1)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnC2)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnC1)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnB2)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnB1)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnA2)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine98)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine99)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3KbnA1)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine100)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblInput3Sub3x3x3Komoku)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine101)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine102)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine103)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine104)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine105)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.JalnorexLine106)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblFhyo5_2Kingaku30x1x3)
        Me.Input3Sub3x2x3Panel.Controls.Add(Me.lblKomokuBango30)
        Me.Input3Sub3x2x3Panel.Location = New System.Drawing.Point(1, 1988)
        Me.Input3Sub3x2x3Panel.Name = "pnlInput3Sub3x2x3"
        Me.Input3Sub3x2x3Panel.Size = New System.Drawing.Size(903, 85)
        Me.Input3Sub3x2x3Panel.TabIndex = 9
        '
        'txtFhyo5_2Keisanshiki30D
        '
        Me.txtFhyo5_2Keisanshiki30D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Keisanshiki30D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Keisanshiki30D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Keisanshiki30D.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFhyo5_2Keisanshiki30D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_2Keisanshiki30D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Keisanshiki30D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Keisanshiki30D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_2Keisanshiki30D.Location = New System.Drawing.Point(259, 53)
        Me.txtFhyo5_2Keisanshiki30D.MaxValue = New Decimal(New Integer() {29, 0, 0, 0})
        Me.txtFhyo5_2Keisanshiki30D.MinValue = New Decimal(New Integer() {18, 0, 0, 0})
        Me.txtFhyo5_2Keisanshiki30D.Name = "txtFhyo5_2Keisanshiki30D"
        Me.txtFhyo5_2Keisanshiki30D.ReadOnly = True
        Me.txtFhyo5_2Keisanshiki30D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NavigateNext, GrapeCity.Win.Input.KeyActions.NavigatePrevious})
        Me.txtFhyo5_2Keisanshiki30D.Size = New System.Drawing.Size(38, 20)
        Me.txtFhyo5_2Keisanshiki30D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Keisanshiki30D.TabIndex = 126
        Me.txtFhyo5_2Keisanshiki30D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtFhyo5_2Keisanshiki30D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Keisanshiki30D.Value = Nothing
        '
        'lblFhyo5_2Kingaku30x3
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku30x3.Appearance = Appearance1
        Me.lblFhyo5_2Kingaku30x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku30x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku30x3.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku30x3.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku30x3.Location = New System.Drawing.Point(11, 63)
        Me.lblFhyo5_2Kingaku30x3.Name = "lblFhyo5_2Kingaku30x3"
        Me.lblFhyo5_2Kingaku30x3.Size = New System.Drawing.Size(296, 20)
        Me.lblFhyo5_2Kingaku30x3.TabIndex = 10
        Me.lblFhyo5_2Kingaku30x3.Tag = ""
        Me.lblFhyo5_2Kingaku30x3.Text = "の 内 か ら 選 択 し た 金 額"
        '
        'lblInput3Sub3x3x3KbnAUnit1
        '
        Me.lblInput3Sub3x3x3KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnAUnit1.Location = New System.Drawing.Point(458, 45)
        Me.lblInput3Sub3x3x3KbnAUnit1.Name = "lblInput3Sub3x3x3KbnAUnit1"
        Me.lblInput3Sub3x3x3KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnAUnit1.TabIndex = 1800
        Me.lblInput3Sub3x3x3KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnBUnit1
        '
        Me.lblInput3Sub3x3x3KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnBUnit1.Location = New System.Drawing.Point(601, 45)
        Me.lblInput3Sub3x3x3KbnBUnit1.Name = "lblInput3Sub3x3x3KbnBUnit1"
        Me.lblInput3Sub3x3x3KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnBUnit1.TabIndex = 1799
        Me.lblInput3Sub3x3x3KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnCUnit1
        '
        Me.lblInput3Sub3x3x3KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnCUnit1.Location = New System.Drawing.Point(744, 45)
        Me.lblInput3Sub3x3x3KbnCUnit1.Name = "lblInput3Sub3x3x3KbnCUnit1"
        Me.lblInput3Sub3x3x3KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnCUnit1.TabIndex = 1798
        Me.lblInput3Sub3x3x3KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x3x3KbnDUnit1
        '
        Me.lblInput3Sub3x3x3KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnDUnit1.Location = New System.Drawing.Point(887, 45)
        Me.lblInput3Sub3x3x3KbnDUnit1.Name = "lblInput3Sub3x3x3KbnDUnit1"
        Me.lblInput3Sub3x3x3KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x3KbnDUnit1.TabIndex = 1797
        Me.lblInput3Sub3x3x3KbnDUnit1.Text = "円"
        '
        'lblKomokuBango29MaruKigo2
        '
        Me.lblKomokuBango29MaruKigo2.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango29MaruKigo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango29MaruKigo2.IsEllipse = True
        Me.lblKomokuBango29MaruKigo2.Location = New System.Drawing.Point(220, 46)
        Me.lblKomokuBango29MaruKigo2.Name = "lblKomokuBango29MaruKigo2"
        Me.lblKomokuBango29MaruKigo2.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango29MaruKigo2.TabIndex = 805
        Me.lblKomokuBango29MaruKigo2.TabStop = False
        Me.lblKomokuBango29MaruKigo2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku30x1x2
        '
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku30x1x2.Appearance = Appearance167
        Me.lblFhyo5_2Kingaku30x1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku30x1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku30x1x2.Location = New System.Drawing.Point(218, 43)
        Me.lblFhyo5_2Kingaku30x1x2.Name = "lblFhyo5_2Kingaku30x1x2"
        Me.lblFhyo5_2Kingaku30x1x2.Size = New System.Drawing.Size(20, 24)
        Me.lblFhyo5_2Kingaku30x1x2.TabIndex = 804
        Me.lblFhyo5_2Kingaku30x1x2.Text = "29"
        '
        'lblFhyo5_2Kingaku30x1x1
        '
        Me.lblFhyo5_2Kingaku30x1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku30x1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_2Kingaku30x1x1.Location = New System.Drawing.Point(11, 46)
        Me.lblFhyo5_2Kingaku30x1x1.Name = "lblFhyo5_2Kingaku30x1x1"
        Me.lblFhyo5_2Kingaku30x1x1.Size = New System.Drawing.Size(221, 20)
        Me.lblFhyo5_2Kingaku30x1x1.TabIndex = 803
        Me.lblFhyo5_2Kingaku30x1x1.Text = "選択可能な計算式区分（⑱～"
        '
        'lblKomokuBango30MaruKigo
        '
        Me.lblKomokuBango30MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango30MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango30MaruKigo.IsEllipse = True
        Me.lblKomokuBango30MaruKigo.Location = New System.Drawing.Point(314, 55)
        Me.lblKomokuBango30MaruKigo.Name = "lblKomokuBango30MaruKigo"
        Me.lblKomokuBango30MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango30MaruKigo.TabIndex = 801
        Me.lblKomokuBango30MaruKigo.TabStop = False
        Me.lblKomokuBango30MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtFhyo5_2Kingaku30C
        '
        Me.txtFhyo5_2Kingaku30C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku30C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku30C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku30C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku30C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30C.Location = New System.Drawing.Point(619, 56)
        Me.txtFhyo5_2Kingaku30C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku30C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku30C.Name = "txtFhyo5_2Kingaku30C"
        Me.txtFhyo5_2Kingaku30C.ReadOnly = True
        Me.txtFhyo5_2Kingaku30C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NavigateNext, GrapeCity.Win.Input.KeyActions.NavigatePrevious})
        Me.txtFhyo5_2Kingaku30C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku30C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30C.TabIndex = 129
        Me.txtFhyo5_2Kingaku30C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku30C.Value = Nothing
        '
        'txtFhyo5_2Kingaku30B
        '
        Me.txtFhyo5_2Kingaku30B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku30B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku30B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku30B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku30B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30B.Location = New System.Drawing.Point(476, 56)
        Me.txtFhyo5_2Kingaku30B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku30B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku30B.Name = "txtFhyo5_2Kingaku30B"
        Me.txtFhyo5_2Kingaku30B.ReadOnly = True
        Me.txtFhyo5_2Kingaku30B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NavigateNext, GrapeCity.Win.Input.KeyActions.NavigatePrevious})
        Me.txtFhyo5_2Kingaku30B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku30B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30B.TabIndex = 128
        Me.txtFhyo5_2Kingaku30B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku30B.Value = Nothing
        '
        'txtFhyo5_2Kingaku30A
        '
        Me.txtFhyo5_2Kingaku30A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku30A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku30A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku30A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku30A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30A.Location = New System.Drawing.Point(333, 56)
        Me.txtFhyo5_2Kingaku30A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku30A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku30A.Name = "txtFhyo5_2Kingaku30A"
        Me.txtFhyo5_2Kingaku30A.ReadOnly = True
        Me.txtFhyo5_2Kingaku30A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NavigateNext, GrapeCity.Win.Input.KeyActions.NavigatePrevious})
        Me.txtFhyo5_2Kingaku30A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku30A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30A.TabIndex = 127
        Me.txtFhyo5_2Kingaku30A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku30A.Value = Nothing
        '
        'txtFhyo5_2Kingaku30D
        '
        Me.txtFhyo5_2Kingaku30D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku30D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku30D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5_2Kingaku30D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku30D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku30D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku30D.Location = New System.Drawing.Point(762, 56)
        Me.txtFhyo5_2Kingaku30D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku30D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku30D.Name = "txtFhyo5_2Kingaku30D"
        Me.txtFhyo5_2Kingaku30D.ReadOnly = True
        Me.txtFhyo5_2Kingaku30D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NavigateNext, GrapeCity.Win.Input.KeyActions.NavigatePrevious})
        Me.txtFhyo5_2Kingaku30D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku30D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Normal, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku30D.TabIndex = 130
        Me.txtFhyo5_2Kingaku30D.TabStop = False
        Me.txtFhyo5_2Kingaku30D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku30D.Value = Nothing
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine97.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine97.Location = New System.Drawing.Point(310, 43)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine97.TabIndex = 65
        Me.JalnorexLine97.TabStop = False
        '
        'lblInput3Sub3x3x3KbnD2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnD2.Appearance = Appearance7
        Me.lblInput3Sub3x3x3KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnD2.Location = New System.Drawing.Point(762, 22)
        Me.lblInput3Sub3x3x3KbnD2.Name = "lblInput3Sub3x3x3KbnD2"
        Me.lblInput3Sub3x3x3KbnD2.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x3KbnD2.TabIndex = 8
        Me.lblInput3Sub3x3x3KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub3x3x3KbnD1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnD1.Appearance = Appearance8
        Me.lblInput3Sub3x3x3KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnD1.Location = New System.Drawing.Point(762, 2)
        Me.lblInput3Sub3x3x3KbnD1.Name = "lblInput3Sub3x3x3KbnD1"
        Me.lblInput3Sub3x3x3KbnD1.Size = New System.Drawing.Size(137, 20)
        Me.lblInput3Sub3x3x3KbnD1.TabIndex = 7
        Me.lblInput3Sub3x3x3KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub3x3x3KbnC2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnC2.Appearance = Appearance9
        Me.lblInput3Sub3x3x3KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnC2.Location = New System.Drawing.Point(619, 22)
        Me.lblInput3Sub3x3x3KbnC2.Name = "lblInput3Sub3x3x3KbnC2"
        Me.lblInput3Sub3x3x3KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnC2.TabIndex = 6
        Me.lblInput3Sub3x3x3KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x3x3KbnC1
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnC1.Appearance = Appearance32
        Me.lblInput3Sub3x3x3KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnC1.Location = New System.Drawing.Point(619, 2)
        Me.lblInput3Sub3x3x3KbnC1.Name = "lblInput3Sub3x3x3KbnC1"
        Me.lblInput3Sub3x3x3KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnC1.TabIndex = 5
        Me.lblInput3Sub3x3x3KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x3x3KbnB2
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnB2.Appearance = Appearance33
        Me.lblInput3Sub3x3x3KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnB2.Location = New System.Drawing.Point(476, 22)
        Me.lblInput3Sub3x3x3KbnB2.Name = "lblInput3Sub3x3x3KbnB2"
        Me.lblInput3Sub3x3x3KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnB2.TabIndex = 4
        Me.lblInput3Sub3x3x3KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x3x3KbnB1
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnB1.Appearance = Appearance34
        Me.lblInput3Sub3x3x3KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnB1.Location = New System.Drawing.Point(476, 2)
        Me.lblInput3Sub3x3x3KbnB1.Name = "lblInput3Sub3x3x3KbnB1"
        Me.lblInput3Sub3x3x3KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnB1.TabIndex = 3
        Me.lblInput3Sub3x3x3KbnB1.Text = "税４％適用分"
        '
        'lblInput3Sub3x3x3KbnA2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnA2.Appearance = Appearance5
        Me.lblInput3Sub3x3x3KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnA2.Location = New System.Drawing.Point(333, 22)
        Me.lblInput3Sub3x3x3KbnA2.Name = "lblInput3Sub3x3x3KbnA2"
        Me.lblInput3Sub3x3x3KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnA2.TabIndex = 2
        Me.lblInput3Sub3x3x3KbnA2.Text = "Ａ"
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine98.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine98.Location = New System.Drawing.Point(759, 0)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine98.TabIndex = 55
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine99.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine99.Location = New System.Drawing.Point(616, 0)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine99.TabIndex = 54
        Me.JalnorexLine99.TabStop = False
        '
        'lblInput3Sub3x3x3KbnA1
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnA1.Appearance = Appearance39
        Me.lblInput3Sub3x3x3KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnA1.Location = New System.Drawing.Point(333, 2)
        Me.lblInput3Sub3x3x3KbnA1.Name = "lblInput3Sub3x3x3KbnA1"
        Me.lblInput3Sub3x3x3KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnA1.TabIndex = 1
        Me.lblInput3Sub3x3x3KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine100.Location = New System.Drawing.Point(473, 0)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine100.TabIndex = 3
        Me.JalnorexLine100.TabStop = False
        '
        'lblInput3Sub3x3x3Komoku
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3Komoku.Appearance = Appearance6
        Me.lblInput3Sub3x3x3Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3Komoku.JustifyFull = True
        Me.lblInput3Sub3x3x3Komoku.JustifyPaddingLeft = 40
        Me.lblInput3Sub3x3x3Komoku.JustifyPaddingRight = 40
        Me.lblInput3Sub3x3x3Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x3Komoku.Name = "lblInput3Sub3x3x3Komoku"
        Me.lblInput3Sub3x3x3Komoku.Size = New System.Drawing.Size(328, 40)
        Me.lblInput3Sub3x3x3Komoku.TabIndex = 0
        Me.lblInput3Sub3x3x3Komoku.Text = "項目"
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine101.Location = New System.Drawing.Point(330, 0)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine101.TabIndex = 51
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine102.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine102.TabIndex = 52
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine103.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine103.LineWidth = 2
        Me.JalnorexLine103.Location = New System.Drawing.Point(901, 2)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(2, 81)
        Me.JalnorexLine103.TabIndex = 3
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine104.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine104.LineWidth = 2
        Me.JalnorexLine104.Location = New System.Drawing.Point(2, 83)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine104.TabIndex = 2
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine105.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine105.LineWidth = 2
        Me.JalnorexLine105.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine105.TabIndex = 1
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))

    End Sub
End Class
