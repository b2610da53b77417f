Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' デザイナー サポートに必要なメソッドです。
    ''' コード エディターを使って変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo5_2Kingaku8DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku8DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku8DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8DWariai.TabIndex = 38
        Me.txtFhyo5_2Kingaku8DWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku8DWariai.Value = Nothing
        '
        'lblInput3Sub1KbnD3
        '
        Me.lblInput3Sub1KbnD3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblInput3Sub1KbnD3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblInput3Sub1KbnD3.Location = New System.Drawing.Point(767, 44)
        Me.lblInput3Sub1KbnD3.Name = "lblInput3Sub1KbnD3"
        Me.lblInput3Sub1KbnD3.Size = New System.Drawing.Size(36, 20)
        Me.lblInput3Sub1KbnD3.TabIndex = 18
        Me.lblInput3Sub1KbnD3.Text = "売上"
        '
        'txtFhyo5_2Kingaku7DWariai
        '
        Me.txtFhyo5_2Kingaku7DWariai.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku7DWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku7DWariai.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku7DWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku7DWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7DWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku7DWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5_2Kingaku7DWariai.Location = New System.Drawing.Point(769, 91)
        Me.txtFhyo5_2Kingaku7DWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5_2Kingaku7DWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku7DWariai.Name = "txtFhyo5_2Kingaku7DWariai"
        Me.txtFhyo5_2Kingaku7DWariai.ReadOnly = True
        Me.txtFhyo5_2Kingaku7DWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku7DWariai.Size = New System.Drawing.Size(50, 25)
        Me.txtFhyo5_2Kingaku7DWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7DWariai.TabIndex = 33
        Me.txtFhyo5_2Kingaku7DWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku7DWariai.Value = Nothing
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(766, 43)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 247)
        Me.JalnorexLine40.TabIndex = 108
        Me.JalnorexLine40.TabStop = False
        '
        'lblFhyo5_2Kingaku11x1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku11x1.Appearance = Appearance1
        Me.lblFhyo5_2Kingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku11x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku11x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku11x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku11x1.Location = New System.Drawing.Point(25, 248)
        Me.lblFhyo5_2Kingaku11x1.Name = "lblFhyo5_2Kingaku11x1"
        Me.lblFhyo5_2Kingaku11x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku11x1.TabIndex = 51
        Me.lblFhyo5_2Kingaku11x1.Text = "第五種事業"
        '
        'lblFhyo5_2Kingaku11x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku11x2.Appearance = Appearance2
        Me.lblFhyo5_2Kingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku11x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku11x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku11x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku11x2.Location = New System.Drawing.Point(25, 266)
        Me.lblFhyo5_2Kingaku11x2.Name = "lblFhyo5_2Kingaku11x2"
        Me.lblFhyo5_2Kingaku11x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku11x2.TabIndex = 52
        Me.lblFhyo5_2Kingaku11x2.Text = "（サービス業等）"
        '
        'lblKomokuBango11
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKomokuBango11.Appearance = Appearance3
        Me.lblKomokuBango11.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKomokuBango11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango11.Location = New System.Drawing.Point(158, 248)
        Me.lblKomokuBango11.Name = "lblKomokuBango11"
        Me.lblKomokuBango11.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango11.TabIndex = 53
        Me.lblKomokuBango11.Text = "⑪"
        '
        'lblFhyo5_2Kingaku10x1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku10x1.Appearance = Appearance4
        Me.lblFhyo5_2Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku10x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku10x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku10x1.Location = New System.Drawing.Point(25, 208)
        Me.lblFhyo5_2Kingaku10x1.Name = "lblFhyo5_2Kingaku10x1"
        Me.lblFhyo5_2Kingaku10x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku10x1.TabIndex = 44
        Me.lblFhyo5_2Kingaku10x1.Text = "第四種事業"
        '
        'lblFhyo5_2Kingaku10x2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku10x2.Appearance = Appearance5
        Me.lblFhyo5_2Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblFhyo5_2Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku10x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku10x2.Location = New System.Drawing.Point(25, 227)
        Me.lblFhyo5_2Kingaku10x2.Name = "lblFhyo5_2Kingaku10x2"
        Me.lblFhyo5_2Kingaku10x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku10x2.TabIndex = 45
        Me.lblFhyo5_2Kingaku10x2.Text = "（その他）"
        '
        'lblKomokuBango10
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKomokuBango10.Appearance = Appearance6
        Me.lblKomokuBango10.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKomokuBango10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango10.Location = New System.Drawing.Point(158, 207)
        Me.lblKomokuBango10.Name = "lblKomokuBango10"
        Me.lblKomokuBango10.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango10.TabIndex = 102
        Me.lblKomokuBango10.Text = "⑩"
        '
        'txtFhyo5_2Kingaku11D
        '
        Me.txtFhyo5_2Kingaku11D.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku11D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku11D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku11D.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku11D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku11D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku11D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku11D.Location = New System.Drawing.Point(622, 255)
        Me.txtFhyo5_2Kingaku11D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku11D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku11D.Name = "txtFhyo5_2Kingaku11D"
        Me.txtFhyo5_2Kingaku11D.ReadOnly = True
        Me.txtFhyo5_2Kingaku11D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku11D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku11D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku11D.TabIndex = 52
        Me.txtFhyo5_2Kingaku11D.TabStop = False
        Me.txtFhyo5_2Kingaku11D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku11D.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(24, 247)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine39.TabIndex = 100
        Me.JalnorexLine39.TabStop = False
        '
        'txtFhyo5_2Kingaku6C
        '
        Me.txtFhyo5_2Kingaku6C.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku6C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku6C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku6C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku6C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6C.Location = New System.Drawing.Point(475, 57)
        Me.txtFhyo5_2Kingaku6C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku6C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku6C.Name = "txtFhyo5_2Kingaku6C"
        Me.txtFhyo5_2Kingaku6C.ReadOnly = True
        Me.txtFhyo5_2Kingaku6C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku6C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku6C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6C.TabIndex = 27
        Me.txtFhyo5_2Kingaku6C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku6C.Value = Nothing
        '
        'txtFhyo5_2Kingaku6B
        '
        Me.txtFhyo5_2Kingaku6B.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku6B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku6B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku6B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku6B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6B.Location = New System.Drawing.Point(328, 57)
        Me.txtFhyo5_2Kingaku6B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku6B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku6B.Name = "txtFhyo5_2Kingaku6B"
        Me.txtFhyo5_2Kingaku6B.ReadOnly = True
        Me.txtFhyo5_2Kingaku6B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku6B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku6B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6B.TabIndex = 26
        Me.txtFhyo5_2Kingaku6B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku6B.Value = Nothing
        '
        'txtFhyo5_2Kingaku6A
        '
        Me.txtFhyo5_2Kingaku6A.BackColor = System.Drawing.Color.FromArgb(216, 228, 248)
        Me.txtFhyo5_2Kingaku6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku6A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku6A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6A.Location = New System.Drawing.Point(181, 57)
        Me.txtFhyo5_2Kingaku6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku6A.Name = "txtFhyo5_2Kingaku6A"
        Me.txtFhyo5_2Kingaku6A.ReadOnly = True
        Me.txtFhyo5_2Kingaku6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku6A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6A.TabIndex = 25
        Me.txtFhyo5_2Kingaku6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku6A.Value = Nothing
        '
        'txtFhyo5_2Kingaku10D
        '
        Me.txtFhyo5_2Kingaku10D.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku10D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku10D.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku10D.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFhyo5_2Kingaku10D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku10D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku10D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku10D.Location = New System.Drawing.Point(622, 214)
        Me.txtFhyo5_2Kingaku10D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku10D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku10D.Name = "txtFhyo5_2Kingaku10D"
        Me.txtFhyo5_2Kingaku10D.ReadOnly = True
        Me.txtFhyo5_2Kingaku10D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku10D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku10D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku10D.TabIndex = 47
        Me.txtFhyo5_2Kingaku10D.TabStop = False
        Me.txtFhyo5_2Kingaku10D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku10D.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(25, 206)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine37.TabIndex = 96
        Me.JalnorexLine37.TabStop = False
        '
        'txtFhyo5_2Kingaku8C
        '
        Me.txtFhyo5_2Kingaku8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku8C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku8C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku8C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku8C.Location = New System.Drawing.Point(475, 132)
        Me.txtFhyo5_2Kingaku8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku8C.Name = "txtFhyo5_2Kingaku8C"
        Me.txtFhyo5_2Kingaku8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku8C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8C.TabIndex = 36
        Me.txtFhyo5_2Kingaku8C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku8C.Value = Nothing
        '
        'txtFhyo5_2Kingaku7B
        '
        Me.txtFhyo5_2Kingaku7B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku7B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku7B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku7B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku7B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku7B.Location = New System.Drawing.Point(328, 91)
        Me.txtFhyo5_2Kingaku7B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku7B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku7B.Name = "txtFhyo5_2Kingaku7B"
        Me.txtFhyo5_2Kingaku7B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku7B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku7B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7B.TabIndex = 30
        Me.txtFhyo5_2Kingaku7B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku7B.Value = Nothing
        '
        'txtFhyo5_2Kingaku7C
        '
        Me.txtFhyo5_2Kingaku7C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku7C.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku7C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku7C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku7C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku7C.Location = New System.Drawing.Point(475, 91)
        Me.txtFhyo5_2Kingaku7C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku7C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku7C.Name = "txtFhyo5_2Kingaku7C"
        Me.txtFhyo5_2Kingaku7C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku7C.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku7C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7C.TabIndex = 31
        Me.txtFhyo5_2Kingaku7C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku7C.Value = Nothing
        '
        'txtFhyo5_2Kingaku8B
        '
        Me.txtFhyo5_2Kingaku8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku8B.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku8B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku8B.Location = New System.Drawing.Point(328, 132)
        Me.txtFhyo5_2Kingaku8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku8B.Name = "txtFhyo5_2Kingaku8B"
        Me.txtFhyo5_2Kingaku8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku8B.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8B.TabIndex = 35
        Me.txtFhyo5_2Kingaku8B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku8B.Value = Nothing
        '
        'txtFhyo5_2Kingaku8A
        '
        Me.txtFhyo5_2Kingaku8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku8A.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5_2Kingaku8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku8A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku8A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku8A.Location = New System.Drawing.Point(181, 132)
        Me.txtFhyo5_2Kingaku8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, Integer.MinValue})
        Me.txtFhyo5_2Kingaku8A.Name = "txtFhyo5_2Kingaku8A"
        Me.txtFhyo5_2Kingaku8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NumericPad, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku8A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8A.TabIndex = 34
        Me.txtFhyo5_2Kingaku8A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku8A.Value = Nothing
    End Sub

End Class
