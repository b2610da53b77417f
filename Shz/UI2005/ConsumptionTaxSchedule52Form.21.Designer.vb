Partial Class frmShz6ShuFuhyo52
  Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    '
    'txtFhyo5_2Kingaku2A
    '
    Dim txtFhyo5_2Kingaku2A_ShortcutKeys1 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
    Dim txtFhyo5_2Kingaku2A_ShortcutActions1 As GrapeCity.Win.Input.KeyActions() = {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}
    Me.txtFhyo5_2Kingaku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(txtFhyo5_2Kingaku2A_ShortcutKeys1, txtFhyo5_2Kingaku2A_ShortcutActions1)
    Me.txtFhyo5_2Kingaku2A.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku2A.TabIndex = 8
    Me.txtFhyo5_2Kingaku2A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_2Kingaku2A.Value = Nothing
    '
    'lblFhyo5_2Kingaku4x1
    '
    Appearance1.TextHAlignAsString = "Center"
    Appearance1.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku4x1.Appearance = Appearance1
    Me.lblFhyo5_2Kingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku4x1.JustifyFull = True
    Me.lblFhyo5_2Kingaku4x1.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku4x1.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku4x1.Location = New System.Drawing.Point(2, 254)
    Me.lblFhyo5_2Kingaku4x1.Name = "lblFhyo5_2Kingaku4x1"
    Me.lblFhyo5_2Kingaku4x1.Size = New System.Drawing.Size(155, 20)
    Me.lblFhyo5_2Kingaku4x1.TabIndex = 30
    Me.lblFhyo5_2Kingaku4x1.Text = "控除対象仕入税額の計算"
    '
    'lblFhyo5_2Kingaku4x2
    '
    Appearance8.TextHAlignAsString = "Center"
    Appearance8.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku4x2.Appearance = Appearance8
    Me.lblFhyo5_2Kingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku4x2.JustifyFull = True
    Me.lblFhyo5_2Kingaku4x2.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku4x2.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku4x2.Location = New System.Drawing.Point(2, 272)
    Me.lblFhyo5_2Kingaku4x2.Name = "lblFhyo5_2Kingaku4x2"
    Me.lblFhyo5_2Kingaku4x2.Size = New System.Drawing.Size(155, 20)
    Me.lblFhyo5_2Kingaku4x2.TabIndex = 31
    Me.lblFhyo5_2Kingaku4x2.Text = "の基礎となる消費税額"
    '
    'lblFhyo5_2Kingaku1x2
    '
    Appearance9.TextHAlignAsString = "Center"
    Appearance9.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku1x2.Appearance = Appearance9
    Me.lblFhyo5_2Kingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku1x2.JustifyFull = True
    Me.lblFhyo5_2Kingaku1x2.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku1x2.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku1x2.Location = New System.Drawing.Point(2, 149)
    Me.lblFhyo5_2Kingaku1x2.Name = "lblFhyo5_2Kingaku1x2"
    Me.lblFhyo5_2Kingaku1x2.Size = New System.Drawing.Size(155, 20)
    Me.lblFhyo5_2Kingaku1x2.TabIndex = 10
    Me.lblFhyo5_2Kingaku1x2.Text = "対する消費税額"
    '
    'txtFhyo5_2Kingaku4D
    '
    Me.txtFhyo5_2Kingaku4D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku4D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku4D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_2Kingaku4D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku4D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku4D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku4D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku4D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku4D.Location = New System.Drawing.Point(664, 270)
    Me.txtFhyo5_2Kingaku4D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku4D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku4D.Name = "txtFhyo5_2Kingaku4D"
    Me.txtFhyo5_2Kingaku4D.ReadOnly = True
    Dim txtFhyo5_2Kingaku4D_ShortcutKeys1 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
    Dim txtFhyo5_2Kingaku4D_ShortcutActions1 As GrapeCity.Win.Input.KeyActions() = {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}
    Me.txtFhyo5_2Kingaku4D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(txtFhyo5_2Kingaku4D_ShortcutKeys1, txtFhyo5_2Kingaku4D_ShortcutActions1)
    Me.txtFhyo5_2Kingaku4D.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku4D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku4D.TabIndex = 19
    Me.txtFhyo5_2Kingaku4D.TabStop = False
    Me.txtFhyo5_2Kingaku4D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_2Kingaku4D.Value = Nothing
    '
    'txtFhyo5_2Kingaku3D
    '
    Me.txtFhyo5_2Kingaku3D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku3D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku3D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_2Kingaku3D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku3D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku3D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku3D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku3D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku3D.Location = New System.Drawing.Point(664, 218)
    Me.txtFhyo5_2Kingaku3D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku3D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku3D.Name = "txtFhyo5_2Kingaku3D"
    Me.txtFhyo5_2Kingaku3D.ReadOnly = True
    Dim txtFhyo5_2Kingaku3D_ShortcutKeys1 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
    Dim txtFhyo5_2Kingaku3D_ShortcutActions1 As GrapeCity.Win.Input.KeyActions() = {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}
    Me.txtFhyo5_2Kingaku3D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(txtFhyo5_2Kingaku3D_ShortcutKeys1, txtFhyo5_2Kingaku3D_ShortcutActions1)
    Me.txtFhyo5_2Kingaku3D.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku3D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku3D.TabIndex = 15
    Me.txtFhyo5_2Kingaku3D.TabStop = False
    Me.txtFhyo5_2Kingaku3D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_2Kingaku3D.Value = Nothing
    '
    'txtFhyo5_2Kingaku2D
    '
    Me.txtFhyo5_2Kingaku2D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku2D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku2D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_2Kingaku2D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku2D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku2D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku2D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku2D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku2D.Location = New System.Drawing.Point(664, 177)
    Me.txtFhyo5_2Kingaku2D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku2D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku2D.Name = "txtFhyo5_2Kingaku2D"
    Me.txtFhyo5_2Kingaku2D.ReadOnly = True
    Dim txtFhyo5_2Kingaku2D_ShortcutKeys1 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
    Dim txtFhyo5_2Kingaku2D_ShortcutActions1 As GrapeCity.Win.Input.KeyActions() = {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}
    Me.txtFhyo5_2Kingaku2D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(txtFhyo5_2Kingaku2D_ShortcutKeys1, txtFhyo5_2Kingaku2D_ShortcutActions1)
    Me.txtFhyo5_2Kingaku2D.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku2D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku2D.TabIndex = 11
    Me.txtFhyo5_2Kingaku2D.TabStop = False
    Me.txtFhyo5_2Kingaku2D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_2Kingaku2D.Value = Nothing
    '
    'txtFhyo5_2Kingaku1D
    '
    Me.txtFhyo5_2Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku1D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtFhyo5_2Kingaku1D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku1D.Location = New System.Drawing.Point(664, 136)
    Me.txtFhyo5_2Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku1D.Name = "txtFhyo5_2Kingaku1D"
    Me.txtFhyo5_2Kingaku1D.ReadOnly = True
    Dim txtFhyo5_2Kingaku1D_ShortcutKeys1 As String() = {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
    Dim txtFhyo5_2Kingaku1D_ShortcutActions1 As GrapeCity.Win.Input.KeyActions() = {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}
    Me.txtFhyo5_2Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(txtFhyo5_2Kingaku1D_ShortcutKeys1, txtFhyo5_2Kingaku1D_ShortcutActions1)
    Me.txtFhyo5_2Kingaku1D.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku1D.TabIndex = 7
    Me.txtFhyo5_2Kingaku1D.TabStop = False
    Me.txtFhyo5_2Kingaku1D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtFhyo5_2Kingaku1D.Value = Nothing
    '
    'lblKomokuBango4
    '
    Appearance14.TextHAlignAsString = "Center"
    Appearance14.TextVAlignAsString = "Middle"
    Me.lblKomokuBango4.Appearance = Appearance14
    Me.lblKomokuBango4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblKomokuBango4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKomokuBango4.Location = New System.Drawing.Point(158, 252)
    Me.lblKomokuBango4.Name = "lblKomokuBango4"
    Me.lblKomokuBango4.Size = New System.Drawing.Size(20, 58)
    Me.lblKomokuBango4.TabIndex = 33
    Me.lblKomokuBango4.Text = "④"
    '
    'lblKomokuBango3
    '
    Appearance15.TextHAlignAsString = "Center"
    Appearance15.TextVAlignAsString = "Middle"
    Me.lblKomokuBango3.Appearance = Appearance15
    Me.lblKomokuBango3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblKomokuBango3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKomokuBango3.Location = New System.Drawing.Point(158, 211)
    Me.lblKomokuBango3.Name = "lblKomokuBango3"
    Me.lblKomokuBango3.Size = New System.Drawing.Size(20, 40)
    Me.lblKomokuBango3.TabIndex = 25
    Me.lblKomokuBango3.Text = "③"
    '
    'lblFhyo5_2Kingaku3x2
    '
    Appearance16.TextHAlignAsString = "Center"
    Appearance16.TextVAlignAsString = "Top"
    Me.lblFhyo5_2Kingaku3x2.Appearance = Appearance16
    Me.lblFhyo5_2Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku3x2.JustifyFull = True
    Me.lblFhyo5_2Kingaku3x2.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku3x2.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku3x2.Location = New System.Drawing.Point(2, 231)
    Me.lblFhyo5_2Kingaku3x2.Name = "lblFhyo5_2Kingaku3x2"
    Me.lblFhyo5_2Kingaku3x2.Size = New System.Drawing.Size(155, 20)
    Me.lblFhyo5_2Kingaku3x2.TabIndex = 24
    Me.lblFhyo5_2Kingaku3x2.Text = "に係る消費税額"
    '
    'lblFhyo5_2Kingaku3x1
    '
    Appearance10.TextHAlignAsString = "Center"
    Appearance10.TextVAlignAsString = "Bottom"
    Me.lblFhyo5_2Kingaku3x1.Appearance = Appearance10
    Me.lblFhyo5_2Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku3x1.JustifyFull = True
    Me.lblFhyo5_2Kingaku3x1.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku3x1.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku3x1.Location = New System.Drawing.Point(2, 211)
    Me.lblFhyo5_2Kingaku3x1.Name = "lblFhyo5_2Kingaku3x1"
    Me.lblFhyo5_2Kingaku3x1.Size = New System.Drawing.Size(155, 20)
    Me.lblFhyo5_2Kingaku3x1.TabIndex = 23
    Me.lblFhyo5_2Kingaku3x1.Text = "売上対価の返還等"
    '
    'lblKomokuBango2
    '
    Appearance11.TextHAlignAsString = "Center"
    Appearance11.TextVAlignAsString = "Middle"
    Me.lblKomokuBango2.Appearance = Appearance11
    Me.lblKomokuBango2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblKomokuBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKomokuBango2.Location = New System.Drawing.Point(158, 170)
    Me.lblKomokuBango2.Name = "lblKomokuBango2"
    Me.lblKomokuBango2.Size = New System.Drawing.Size(20, 40)
    Me.lblKomokuBango2.TabIndex = 18
    Me.lblKomokuBango2.Text = "②"
    '
    'lblFhyo5_2Kingaku2x1
    '
    Appearance17.TextHAlignAsString = "Center"
    Appearance17.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku2x1.Appearance = Appearance17
    Me.lblFhyo5_2Kingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku2x1.JustifyFull = True
    Me.lblFhyo5_2Kingaku2x1.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku2x1.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku2x1.Location = New System.Drawing.Point(2, 171)
    Me.lblFhyo5_2Kingaku2x1.Name = "lblFhyo5_2Kingaku2x1"
    Me.lblFhyo5_2Kingaku2x1.Size = New System.Drawing.Size(155, 20)
    Me.lblFhyo5_2Kingaku2x1.TabIndex = 16
    Me.lblFhyo5_2Kingaku2x1.Text = "貸倒回収に"
    '
    'JalnorexLine13
    '
    Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
    Me.JalnorexLine13.Location = New System.Drawing.Point(0, 251)
    Me.JalnorexLine13.Name = "JalnorexLine13"
    Me.JalnorexLine13.Size = New System.Drawing.Size(822, 1)
    Me.JalnorexLine13.TabIndex = 68
    Me.JalnorexLine13.TabStop = False
    '
    'JalnorexLine12
    '
    Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
    Me.JalnorexLine12.Location = New System.Drawing.Point(0, 210)
    Me.JalnorexLine12.Name = "JalnorexLine12"
    Me.JalnorexLine12.Size = New System.Drawing.Size(822, 1)
    Me.JalnorexLine12.TabIndex = 67
    Me.JalnorexLine12.TabStop = False
    '
    'lblFhyo5_2Kingaku1x1
    '
    Appearance18.TextHAlignAsString = "Center"
    Appearance18.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku1x1.Appearance = Appearance18
    Me.lblFhyo5_2Kingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku1x1.JustifyFull = True
    Me.lblFhyo5_2Kingaku1x1.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku1x1.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku1x1.Location = New System.Drawing.Point(2, 130)
    Me.lblFhyo5_2Kingaku1x1.Name = "lblFhyo5_2Kingaku1x1"
    Me.lblFhyo5_2Kingaku1x1.Size = New System.Drawing.Size(155, 20)
    Me.lblFhyo5_2Kingaku1x1.TabIndex = 9
    Me.lblFhyo5_2Kingaku1x1.Text = "課税標準額に"
    '
    'lblKomokuBango1
    '
    Appearance12.TextHAlignAsString = "Center"
    Appearance12.TextVAlignAsString = "Middle"
    Me.lblKomokuBango1.Appearance = Appearance12
    Me.lblKomokuBango1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblKomokuBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKomokuBango1.Location = New System.Drawing.Point(158, 129)
    Me.lblKomokuBango1.Name = "lblKomokuBango1"
    Me.lblKomokuBango1.Size = New System.Drawing.Size(20, 40)
    Me.lblKomokuBango1.TabIndex = 11
    Me.lblKomokuBango1.Text = "①"
    '
    'JalnorexLine11
    '
    Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
    Me.JalnorexLine11.Location = New System.Drawing.Point(157, 128)
    Me.JalnorexLine11.Name = "JalnorexLine11"
    Me.JalnorexLine11.Size = New System.Drawing.Size(1, 182)
    Me.JalnorexLine11.TabIndex = 65
    Me.JalnorexLine11.TabStop = False
    '
    'JalnorexLine10
    '
    Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
    Me.JalnorexLine10.Location = New System.Drawing.Point(0, 169)
    Me.JalnorexLine10.Name = "JalnorexLine10"
    Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
    Me.JalnorexLine10.TabIndex = 63
    Me.JalnorexLine10.TabStop = False
    '
    'lblInput1KbnD2
    '
    Appearance13.TextHAlignAsString = "Center"
    Appearance13.TextVAlignAsString = "Middle"
    Me.lblInput1KbnD2.Appearance = Appearance13
    Me.lblInput1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput1KbnD2.Location = New System.Drawing.Point(662, 22)
    Me.lblInput1KbnD2.Name = "lblInput1KbnD2"
    Me.lblInput1KbnD2.Size = New System.Drawing.Size(159, 20)
    Me.lblInput1KbnD2.TabIndex = 8
    Me.lblInput1KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
    '
    'lblInput1KbnD1
    '
    Appearance19.TextHAlignAsString = "Center"
    Appearance19.TextVAlignAsString = "Bottom"
    Me.lblInput1KbnD1.Appearance = Appearance19
    Me.lblInput1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput1KbnD1.Location = New System.Drawing.Point(662, 2)
    Me.lblInput1KbnD1.Name = "lblInput1KbnD1"
    Me.lblInput1KbnD1.Size = New System.Drawing.Size(159, 20)
    Me.lblInput1KbnD1.TabIndex = 7
    Me.lblInput1KbnD1.Text = "合計 Ｄ"
    '
    'lblInput1KbnC2
    '
    Appearance2.TextHAlignAsString = "Center"
    Appearance2.TextVAlignAsString = "Middle"
    Me.lblInput1KbnC2.Appearance = Appearance2
    Me.lblInput1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput1KbnC2.Location = New System.Drawing.Point(501, 22)
    Me.lblInput1KbnC2.Name = "lblInput1KbnC2"
    Me.lblInput1KbnC2.Size = New System.Drawing.Size(160, 20)
    Me.lblInput1KbnC2.TabIndex = 6
    Me.lblInput1KbnC2.Text = "Ｃ"
    '
    'lblInput1KbnC1
    '
    Appearance7.TextHAlignAsString = "Center"
    Appearance7.TextVAlignAsString = "Bottom"
    Me.lblInput1KbnC1.Appearance = Appearance7
    Me.lblInput1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput1KbnC1.Location = New System.Drawing.Point(501, 2)
    Me.lblInput1KbnC1.Name = "lblInput1KbnC1"
    Me.lblInput1KbnC1.Size = New System.Drawing.Size(160, 20)
    Me.lblInput1KbnC1.TabIndex = 5
    Me.lblInput1KbnC1.Text = "税率6.3％適用分"
    '
    'lblInput1KbnB2
    '
    Appearance6.TextHAlignAsString = "Center"
    Appearance6.TextVAlignAsString = "Middle"
    Me.lblInput1KbnB2.Appearance = Appearance6
    Me.lblInput1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput1KbnB2.Location = New System.Drawing.Point(340, 22)
    Me.lblInput1KbnB2.Name = "lblInput1KbnB2"
    Me.lblInput1KbnB2.Size = New System.Drawing.Size(160, 20)
    Me.lblInput1KbnB2.TabIndex = 4
    Me.lblInput1KbnB2.Text = "Ｂ"
    '
    'lblInput1KbnB1
    '
    Appearance3.TextHAlignAsString = "Center"
    Appearance3.TextVAlignAsString = "Bottom"
    Me.lblInput1KbnB1.Appearance = Appearance3
    Me.lblInput1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput1KbnB1.Location = New System.Drawing.Point(340, 2)
    Me.lblInput1KbnB1.Name = "lblInput1KbnB1"
    Me.lblInput1KbnB1.Size = New System.Drawing.Size(160, 20)
    Me.lblInput1KbnB1.TabIndex = 3
    Me.lblInput1KbnB1.Text = "税率４％適用分"
    '
    'lblInput1KbnA2
    '
    Appearance5.TextHAlignAsString = "Center"
    Appearance5.TextVAlignAsString = "Middle"
    Me.lblInput1KbnA2.Appearance = Appearance5
    Me.lblInput1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput1KbnA2.Location = New System.Drawing.Point(179, 22)
    Me.lblInput1KbnA2.Name = "lblInput1KbnA2"
    Me.lblInput1KbnA2.Size = New System.Drawing.Size(160, 20)
    Me.lblInput1KbnA2.TabIndex = 2
    Me.lblInput1KbnA2.Text = "Ａ"
    '
    'JalnorexLine9
    '
    Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
    Me.JalnorexLine9.Location = New System.Drawing.Point(661, 0)
    Me.JalnorexLine9.Name = "JalnorexLine9"
    Me.JalnorexLine9.Size = New System.Drawing.Size(1, 310)
    Me.JalnorexLine9.TabIndex = 55
    Me.JalnorexLine9.TabStop = False
    '
    'JalnorexLine8
    '
    Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
    Me.JalnorexLine8.Location = New System.Drawing.Point(500, 0)
    Me.JalnorexLine8.Name = "JalnorexLine8"
    Me.JalnorexLine8.Size = New System.Drawing.Size(1, 310)
    Me.JalnorexLine8.TabIndex = 54
    Me.JalnorexLine8.TabStop = False
    '
    'lblInput1KbnA1
    '
    Appearance4.TextHAlignAsString = "Center"
    Appearance4.TextVAlignAsString = "Bottom"
    Me.lblInput1KbnA1.Appearance = Appearance4
    Me.lblInput1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput1KbnA1.Location = New System.Drawing.Point(179, 2)
    Me.lblInput1KbnA1.Name = "lblInput1KbnA1"
    Me.lblInput1KbnA1.Size = New System.Drawing.Size(160, 20)
    Me.lblInput1KbnA1.TabIndex = 1
    Me.lblInput1KbnA1.Text = "税率３％適用分"
    '
    'JalnorexLine7
    '
    Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
    Me.JalnorexLine7.Location = New System.Drawing.Point(339, 0)
    Me.JalnorexLine7.Name = "JalnorexLine7"
    Me.JalnorexLine7.Size = New System.Drawing.Size(1, 310)
    Me.JalnorexLine7.TabIndex = 53
    Me.JalnorexLine7.TabStop = False
    '
    'lblInput1Komoku
    '
    Appearance20.TextHAlignAsString = "Center"
    Appearance20.TextVAlignAsString = "Middle"
    Me.lblInput1Komoku.Appearance = Appearance20
    Me.lblInput1Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput1Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput1Komoku.JustifyFull = True
    Me.lblInput1Komoku.JustifyPaddingLeft = 20
    Me.lblInput1Komoku.JustifyPaddingRight = 20
    Me.lblInput1Komoku.Location = New System.Drawing.Point(2, 2)
    Me.lblInput1Komoku.Name = "lblInput1Komoku"
    Me.lblInput1Komoku.Size = New System.Drawing.Size(176, 40)
    Me.lblInput1Komoku.TabIndex = 2
    Me.lblInput1Komoku.Text = "項目"
    '
    'JalnorexLine5
    '
    Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
    Me.JalnorexLine5.Location = New System.Drawing.Point(178, 0)
    Me.JalnorexLine5.Name = "JalnorexLine5"
    Me.JalnorexLine5.Size = New System.Drawing.Size(1, 310)
    Me.JalnorexLine5.TabIndex = 51
    Me.JalnorexLine5.TabStop = False
    '
    'JalnorexLine6
    '
    Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
    Me.JalnorexLine6.Location = New System.Drawing.Point(0, 42)
    Me.JalnorexLine6.Name = "JalnorexLine6"
    Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
    Me.JalnorexLine6.TabIndex = 52
    Me.JalnorexLine6.TabStop = False
    '
    'JalnorexLine4
    '
    Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
    Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
    Me.JalnorexLine4.LineWidth = 2
    Me.JalnorexLine4.Location = New System.Drawing.Point(821, 2)
    Me.JalnorexLine4.Name = "JalnorexLine4"
    Me.JalnorexLine4.Size = New System.Drawing.Size(2, 308)
    Me.JalnorexLine4.TabIndex = 11
    Me.JalnorexLine4.TabStop = False
    '
    'JalnorexLine3
    '
    Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
    Me.JalnorexLine3.LineWidth = 2
    Me.JalnorexLine3.Location = New System.Drawing.Point(2, 310)
    Me.JalnorexLine3.Name = "JalnorexLine3"
    Me.JalnorexLine3.Size = New System.Drawing.Size(821, 2)
    Me.JalnorexLine3.TabIndex = 38
    Me.JalnorexLine3.TabStop = False
    '
    'JalnorexLine2
    '
    Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
    Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
    Me.JalnorexLine2.LineWidth = 2
    Me.JalnorexLine2.Location = New System.Drawing.Point(2, 0)
    Me.JalnorexLine2.Name = "JalnorexLine2"
    Me.JalnorexLine2.Size = New System.Drawing.Size(821, 2)
    Me.JalnorexLine2.TabIndex = 1
    Me.JalnorexLine2.TabStop = False
    '
    'JalnorexLine1
    '
    Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Left
    Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
    Me.JalnorexLine1.LineWidth = 2
    Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
    Me.JalnorexLine1.Name = "JalnorexLine1"
    End Sub

#End Region

End Class
