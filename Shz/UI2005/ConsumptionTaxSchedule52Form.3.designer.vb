Partial Public Class frmShz6ShuFuhyo52

    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo5_2Kingaku36B
        '
        Me.txtFhyo5_2Kingaku36B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36B.TabIndex = 152
        Me.txtFhyo5_2Kingaku36B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku36B.Value = Nothing
        '
        'txtFhyo5_2Kingaku36A
        '
        Me.txtFhyo5_2Kingaku36A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku36A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku36A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_2Kingaku36A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku36A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36A.Location = New System.Drawing.Point(333, 624)
        Me.txtFhyo5_2Kingaku36A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku36A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku36A.Name = "txtFhyo5_2Kingaku36A"
        Me.txtFhyo5_2Kingaku36A.ReadOnly = True
        Me.txtFhyo5_2Kingaku36A.Shortcuts.AddRange(New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add", GrapeCity.Win.Input.KeyActions.SpinUp, "Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.SpinDown, "Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.SpinToMaxValue, "Ctrl+Divide", GrapeCity.Win.Input.KeyActions.SpinToMinValue, "Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToNext, "Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious))
        Me.txtFhyo5_2Kingaku36A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku36A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36A.TabIndex = 151
        Me.txtFhyo5_2Kingaku36A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku36A.Value = Nothing
        '
        'lblKomokuBango36MaruKigo
        '
        Me.lblKomokuBango36MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango36MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango36MaruKigo.IsEllipse = True
        Me.lblKomokuBango36MaruKigo.Location = New System.Drawing.Point(313, 627)
        Me.lblKomokuBango36MaruKigo.Name = "lblKomokuBango36MaruKigo"
        Me.lblKomokuBango36MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango36MaruKigo.TabIndex = 1853
        Me.lblKomokuBango36MaruKigo.TabStop = False
        Me.lblKomokuBango36MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango36
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKomokuBango36.Appearance = Appearance1
        Me.lblKomokuBango36.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango36.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango36.Location = New System.Drawing.Point(312, 617)
        Me.lblKomokuBango36.Name = "lblKomokuBango36"
        Me.lblKomokuBango36.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango36.TabIndex = 1852
        Me.lblKomokuBango36.Text = "36"
        '
        'lblFhyo5_2Kingaku36x5
        '
        Me.lblFhyo5_2Kingaku36x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku36x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku36x5.Location = New System.Drawing.Point(160, 640)
        Me.lblFhyo5_2Kingaku36x5.Name = "lblFhyo5_2Kingaku36x5"
        Me.lblFhyo5_2Kingaku36x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku36x5.TabIndex = 1851
        Me.lblFhyo5_2Kingaku36x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku36x4
        '
        Me.lblFhyo5_2Kingaku36x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku36x4.Location = New System.Drawing.Point(162, 623)
        Me.lblFhyo5_2Kingaku36x4.Name = "lblFhyo5_2Kingaku36x4"
        Me.lblFhyo5_2Kingaku36x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku36x4.TabIndex = 1850
        Me.lblFhyo5_2Kingaku36x4.Text = "⑱×50%＋(⑬－⑱)×40%"
        '
        'lblFhyo5_2Kingaku36x3
        '
        Me.lblFhyo5_2Kingaku36x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku36x3.Location = New System.Drawing.Point(135, 634)
        Me.lblFhyo5_2Kingaku36x3.Name = "lblFhyo5_2Kingaku36x3"
        Me.lblFhyo5_2Kingaku36x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku36x3.TabIndex = 1849
        Me.lblFhyo5_2Kingaku36x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku36x2
        '
        Me.lblFhyo5_2Kingaku36x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku36x2.Location = New System.Drawing.Point(2, 639)
        Me.lblFhyo5_2Kingaku36x2.Name = "lblFhyo5_2Kingaku36x2"
        Me.lblFhyo5_2Kingaku36x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku36x2.TabIndex = 1848
        Me.lblFhyo5_2Kingaku36x2.Text = "(⑪D+⑫D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku36x1
        '
        Me.lblFhyo5_2Kingaku36x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku36x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku36x1.Location = New System.Drawing.Point(2, 623)
        Me.lblFhyo5_2Kingaku36x1.Name = "lblFhyo5_2Kingaku36x1"
        Me.lblFhyo5_2Kingaku36x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku36x1.TabIndex = 1847
        Me.lblFhyo5_2Kingaku36x1.Text = "第五種及び第六種事業"
        '
        'txtFhyo5_2Kingaku35D
        '
        Me.txtFhyo5_2Kingaku35D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku35D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku35D.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_2Kingaku35D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku35D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku35D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35D.Location = New System.Drawing.Point(762, 583)
        Me.txtFhyo5_2Kingaku35D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku35D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku35D.Name = "txtFhyo5_2Kingaku35D"
        Me.txtFhyo5_2Kingaku35D.ReadOnly = True
        Me.txtFhyo5_2Kingaku35D.Shortcuts.AddRange(New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add", GrapeCity.Win.Input.KeyActions.SpinUp, "Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.SpinDown, "Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.SpinToMaxValue, "Ctrl+Divide", GrapeCity.Win.Input.KeyActions.SpinToMinValue, "Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToNext, "Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious))
        Me.txtFhyo5_2Kingaku35D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku35D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35D.TabIndex = 150
        Me.txtFhyo5_2Kingaku35D.TabStop = False
        Me.txtFhyo5_2Kingaku35D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku35D.Value = Nothing
        '
        'txtFhyo5_2Kingaku35C
        '
        Me.txtFhyo5_2Kingaku35C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku35C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku35C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_2Kingaku35C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku35C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35C.Location = New System.Drawing.Point(619, 583)
        Me.txtFhyo5_2Kingaku35C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku35C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku35C.Name = "txtFhyo5_2Kingaku35C"
        Me.txtFhyo5_2Kingaku35C.ReadOnly = True
        Me.txtFhyo5_2Kingaku35C.Shortcuts.AddRange(New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add", GrapeCity.Win.Input.KeyActions.SpinUp, "Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.SpinDown, "Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.SpinToMaxValue, "Ctrl+Divide", GrapeCity.Win.Input.KeyActions.SpinToMinValue, "Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToNext, "Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious))
        Me.txtFhyo5_2Kingaku35C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku35C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35C.TabIndex = 149
        Me.txtFhyo5_2Kingaku35C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku35C.Value = Nothing
        '
        'txtFhyo5_2Kingaku35B
        '
        Me.txtFhyo5_2Kingaku35B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku35B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku35B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_2Kingaku35B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku35B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35B.Location = New System.Drawing.Point(476, 583)
        Me.txtFhyo5_2Kingaku35B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku35B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku35B.Name = "txtFhyo5_2Kingaku35B"
        Me.txtFhyo5_2Kingaku35B.ReadOnly = True
        Me.txtFhyo5_2Kingaku35B.Shortcuts.AddRange(New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add", GrapeCity.Win.Input.KeyActions.SpinUp, "Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.SpinDown, "Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.SpinToMaxValue, "Ctrl+Divide", GrapeCity.Win.Input.KeyActions.SpinToMinValue, "Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToNext, "Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious))
        Me.txtFhyo5_2Kingaku35B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku35B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35B.TabIndex = 148
        Me.txtFhyo5_2Kingaku35B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku35B.Value = Nothing
        '
        'txtFhyo5_2Kingaku35A
        '
        Me.txtFhyo5_2Kingaku35A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku35A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku35A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_2Kingaku35A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku35A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku35A.Location = New System.Drawing.Point(333, 583)
        Me.txtFhyo5_2Kingaku35A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku35A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku35A.Name = "txtFhyo5_2Kingaku35A"
        Me.txtFhyo5_2Kingaku35A.ReadOnly = True
        Me.txtFhyo5_2Kingaku35A.Shortcuts.AddRange(New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add", GrapeCity.Win.Input.KeyActions.SpinUp, "Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.SpinDown, "Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.SpinToMaxValue, "Ctrl+Divide", GrapeCity.Win.Input.KeyActions.SpinToMinValue, "Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToNext, "Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious))
        Me.txtFhyo5_2Kingaku35A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku35A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku35A.TabIndex = 147
        Me.txtFhyo5_2Kingaku35A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku35A.Value = Nothing
        '
        'lblKomokuBango35MaruKigo
        '
        Me.lblKomokuBango35MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango35MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango35MaruKigo.IsEllipse = True
        Me.lblKomokuBango35MaruKigo.Location = New System.Drawing.Point(313, 586)
        Me.lblKomokuBango35MaruKigo.Name = "lblKomokuBango35MaruKigo"
        Me.lblKomokuBango35MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango35MaruKigo.TabIndex = 1842
        Me.lblKomokuBango35MaruKigo.TabStop = False
        Me.lblKomokuBango35MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango35
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKomokuBango35.Appearance = Appearance2
        Me.lblKomokuBango35.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango35.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango35.Location = New System.Drawing.Point(312, 576)
        Me.lblKomokuBango35.Name = "lblKomokuBango35"
        Me.lblKomokuBango35.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango35.TabIndex = 1841
        Me.lblKomokuBango35.Text = "35"
        '
        'lblFhyo5_2Kingaku35x5
        '
        Me.lblFhyo5_2Kingaku35x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku35x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku35x5.Location = New System.Drawing.Point(160, 599)
        Me.lblFhyo5_2Kingaku35x5.Name = "lblFhyo5_2Kingaku35x5"
        Me.lblFhyo5_2Kingaku35x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku35x5.TabIndex = 1840
        Me.lblFhyo5_2Kingaku35x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku35x4
        '
        Me.lblFhyo5_2Kingaku35x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku35x4.Location = New System.Drawing.Point(162, 582)
        Me.lblFhyo5_2Kingaku35x4.Name = "lblFhyo5_2Kingaku35x4"
        Me.lblFhyo5_2Kingaku35x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku35x4.TabIndex = 1839
        Me.lblFhyo5_2Kingaku35x4.Text = "⑰×60%＋(⑬－⑰)×40%"
        '
        'lblFhyo5_2Kingaku35x3
        '
        Me.lblFhyo5_2Kingaku35x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku35x3.Location = New System.Drawing.Point(135, 593)
        Me.lblFhyo5_2Kingaku35x3.Name = "lblFhyo5_2Kingaku35x3"
        Me.lblFhyo5_2Kingaku35x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku35x3.TabIndex = 1838
        Me.lblFhyo5_2Kingaku35x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku35x2
        '
        Me.lblFhyo5_2Kingaku35x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku35x2.Location = New System.Drawing.Point(2, 598)
        Me.lblFhyo5_2Kingaku35x2.Name = "lblFhyo5_2Kingaku35x2"
        Me.lblFhyo5_2Kingaku35x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku35x2.TabIndex = 1837
        Me.lblFhyo5_2Kingaku35x2.Text = "(⑩D+⑫D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku35x1
        '
        Me.lblFhyo5_2Kingaku35x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku35x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku35x1.Location = New System.Drawing.Point(2, 582)
        Me.lblFhyo5_2Kingaku35x1.Name = "lblFhyo5_2Kingaku35x1"
        Me.lblFhyo5_2Kingaku35x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku35x1.TabIndex = 1836
        Me.lblFhyo5_2Kingaku35x1.Text = "第四種及び第六種事業"
        '
        'txtFhyo5_2Kingaku33D
        '
        Me.txtFhyo5_2Kingaku33D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku33D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku33D.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_2Kingaku33D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku33D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku33D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33D.Location = New System.Drawing.Point(762, 501)
        Me.txtFhyo5_2Kingaku33D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku33D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku33D.Name = "txtFhyo5_2Kingaku33D"
        Me.txtFhyo5_2Kingaku33D.ReadOnly = True
        Me.txtFhyo5_2Kingaku33D.Shortcuts.AddRange(New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add", GrapeCity.Win.Input.KeyActions.SpinUp, "Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.SpinDown, "Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.SpinToMaxValue, "Ctrl+Divide", GrapeCity.Win.Input.KeyActions.SpinToMinValue, "Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToNext, "Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious))
        Me.txtFhyo5_2Kingaku33D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku33D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33D.TabIndex = 142
        Me.txtFhyo5_2Kingaku33D.TabStop = False
        Me.txtFhyo5_2Kingaku33D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku33D.Value = Nothing
        '
        'txtFhyo5_2Kingaku33C
        '
        Me.txtFhyo5_2Kingaku33C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku33C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku33C.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_2Kingaku33C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku33C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33C.Location = New System.Drawing.Point(619, 501)
        Me.txtFhyo5_2Kingaku33C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku33C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku33C.Name = "txtFhyo5_2Kingaku33C"
        Me.txtFhyo5_2Kingaku33C.ReadOnly = True
        Me.txtFhyo5_2Kingaku33C.Shortcuts.AddRange(New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add", GrapeCity.Win.Input.KeyActions.SpinUp, "Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.SpinDown, "Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.SpinToMaxValue, "Ctrl+Divide", GrapeCity.Win.Input.KeyActions.SpinToMinValue, "Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToNext, "Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious))
        Me.txtFhyo5_2Kingaku33C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku33C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33C.TabIndex = 141
        Me.txtFhyo5_2Kingaku33C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku33C.Value = Nothing
        '
        'txtFhyo5_2Kingaku33B
        '
        Me.txtFhyo5_2Kingaku33B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku33B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku33B.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_2Kingaku33B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku33B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33B.Location = New System.Drawing.Point(476, 501)
        Me.txtFhyo5_2Kingaku33B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku33B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku33B.Name = "txtFhyo5_2Kingaku33B"
        Me.txtFhyo5_2Kingaku33B.ReadOnly = True
        Me.txtFhyo5_2Kingaku33B.Shortcuts.AddRange(New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add", GrapeCity.Win.Input.KeyActions.SpinUp, "Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.SpinDown, "Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.SpinToMaxValue, "Ctrl+Divide", GrapeCity.Win.Input.KeyActions.SpinToMinValue, "Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToNext, "Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious))
        Me.txtFhyo5_2Kingaku33B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku33B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33B.TabIndex = 140
        Me.txtFhyo5_2Kingaku33B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku33B.Value = Nothing
        '
        'txtFhyo5_2Kingaku33A
        '
        Me.txtFhyo5_2Kingaku33A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku33A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku33A.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo5_2Kingaku33A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku33A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku33A.Location = New System.Drawing.Point(333, 501)
        Me.txtFhyo5_2Kingaku33A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku33A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku33A.Name = "txtFhyo5_2Kingaku33A"
        Me.txtFhyo5_2Kingaku33A.ReadOnly = True
        Me.txtFhyo5_2Kingaku33A.Shortcuts.AddRange(New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add", GrapeCity.Win.Input.KeyActions.SpinUp, "Ctrl+Subtract", GrapeCity.Win.Input.KeyActions.SpinDown, "Ctrl+Multiply", GrapeCity.Win.Input.KeyActions.SpinToMaxValue, "Ctrl+Divide", GrapeCity.Win.Input.KeyActions.SpinToMinValue, "Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToNext, "Shift+Enter", GrapeCity.Win.Input.KeyActions.ApplyAndMoveToPrevious))
        Me.txtFhyo5_2Kingaku33A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku33A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.System, False, GrapeCity.Win.Input.Visibility.System, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku33A.TabIndex = 139
        Me.txtFhyo5_2Kingaku33A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5_2Kingaku33A.Value = Nothing
        '
        'lblKomokuBango33MaruKigo
        '
        Me.lblKomokuBango33MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango33MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango33MaruKigo.IsEllipse = True
        Me.lblKomokuBango33MaruKigo.Location = New System.Drawing.Point(313, 504)
        Me.lblKomokuBango33MaruKigo.Name = "lblKomokuBango33MaruKigo"
        Me.lblKomokuBango33MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango33MaruKigo.TabIndex = 1831
        Me.lblKomokuBango33MaruKigo.TabStop = False
        Me.lblKomokuBango33MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango33
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKomokuBango33.Appearance = Appearance3
        Me.lblKomokuBango33.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango33.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango33.Location = New System.Drawing.Point(312, 494)
        Me.lblKomokuBango33.Name = "lblKomokuBango33"
        Me.lblKomokuBango33.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango33.TabIndex = 1830
        Me.lblKomokuBango33.Text = "33"
        '
        'lblFhyo5_2Kingaku33x5
        '
        Me.lblFhyo5_2Kingaku33x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku33x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku33x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku33x5.Location = New System.Drawing.Point(160, 517)
        Me.lblFhyo5_2Kingaku33x5.Name = "lblFhyo5_2Kingaku33x5"
        Me.lblFhyo5_2Kingaku33x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku33x5.TabIndex = 1829
        Me.lblFhyo5_2Kingaku33x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku33x4
        '
        Me.lblFhyo5_2Kingaku33x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku33x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku33x4.Location = New System.Drawing.Point(162, 500)
        Me.lblFhyo5_2Kingaku33x4.Name = "lblFhyo5_2Kingaku33x4"
        Me.lblFhyo5_2Kingaku33x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku33x4.TabIndex = 1828
        Me.lblFhyo5_2Kingaku33x4.Text = "⑯×70%＋(⑬－⑯)×40%"
        '
        'lblFhyo5_2Kingaku33x3
        '
        Me.lblFhyo5_2Kingaku33x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku33x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku33x3.Location = New System.Drawing.Point(135, 511)
        Me.lblFhyo5_2Kingaku33x3.Name = "lblFhyo5_2Kingaku33x3"
    End Sub

End Class
