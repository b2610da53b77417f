Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Const
Imports Jalnorex.Ixvorio.Framework.Library.ProgUtil
Imports Jalnorex.Ixvorio.Framework.Library.Util
Imports Jalnorex.Ixvorio.Framework.UI
Partial Class frmShz6ShuFuhyo52
  Inherits frmShz8PerTreePageBase

  'メモ：以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart14()
    Dim appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    '
    'txtFhyo5_2Kingaku15B
    '
    Me.txtFhyo5_2Kingaku15B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku15B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku15B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku15B.Location = New System.Drawing.Point(342, 132)
    Me.txtFhyo5_2Kingaku15B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku15B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku15B.Name = "txtFhyo5_2Kingaku15B"
    Me.txtFhyo5_2Kingaku15B.ReadOnly = True
    Me.txtFhyo5_2Kingaku15B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFhyo5_2Kingaku15B.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku15B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku15B.TabIndex = 68
    Me.txtFhyo5_2Kingaku15B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFhyo5_2Kingaku15B.Value = Nothing
    '
    'txtFhyo5_2Kingaku15A
    '
    Me.txtFhyo5_2Kingaku15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtFhyo5_2Kingaku15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku15A.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
    Me.txtFhyo5_2Kingaku15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku15A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku15A.Location = New System.Drawing.Point(181, 132)
    Me.txtFhyo5_2Kingaku15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku15A.Name = "txtFhyo5_2Kingaku15A"
    Me.txtFhyo5_2Kingaku15A.ReadOnly = True
    Me.txtFhyo5_2Kingaku15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFhyo5_2Kingaku15A.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku15A.TabIndex = 67
    Me.txtFhyo5_2Kingaku15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFhyo5_2Kingaku15A.Value = Nothing
    '
    'lblInput3Sub2KbnAUnit1
    '
    Me.lblInput3Sub2KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput3Sub2KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput3Sub2KbnAUnit1.Location = New System.Drawing.Point(324, 45)
    Me.lblInput3Sub2KbnAUnit1.Name = "lblInput3Sub2KbnAUnit1"
    Me.lblInput3Sub2KbnAUnit1.Size = New System.Drawing.Size(13, 11)
    Me.lblInput3Sub2KbnAUnit1.TabIndex = 1788
    Me.lblInput3Sub2KbnAUnit1.Text = "円"
    '
    'lblInput3Sub2KbnBUnit1
    '
    Me.lblInput3Sub2KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput3Sub2KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput3Sub2KbnBUnit1.Location = New System.Drawing.Point(485, 45)
    Me.lblInput3Sub2KbnBUnit1.Name = "lblInput3Sub2KbnBUnit1"
    Me.lblInput3Sub2KbnBUnit1.Size = New System.Drawing.Size(13, 11)
    Me.lblInput3Sub2KbnBUnit1.TabIndex = 1787
    Me.lblInput3Sub2KbnBUnit1.Text = "円"
    '
    'lblInput3Sub2KbnCUnit1
    '
    Me.lblInput3Sub2KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput3Sub2KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput3Sub2KbnCUnit1.Location = New System.Drawing.Point(646, 45)
    Me.lblInput3Sub2KbnCUnit1.Name = "lblInput3Sub2KbnCUnit1"
    Me.lblInput3Sub2KbnCUnit1.Size = New System.Drawing.Size(13, 11)
    Me.lblInput3Sub2KbnCUnit1.TabIndex = 1786
    Me.lblInput3Sub2KbnCUnit1.Text = "円"
    '
    'lblInput3Sub2KbnDUnit1
    '
    Me.lblInput3Sub2KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblInput3Sub2KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblInput3Sub2KbnDUnit1.Location = New System.Drawing.Point(807, 45)
    Me.lblInput3Sub2KbnDUnit1.Name = "lblInput3Sub2KbnDUnit1"
    Me.lblInput3Sub2KbnDUnit1.Size = New System.Drawing.Size(13, 11)
    Me.lblInput3Sub2KbnDUnit1.TabIndex = 1785
    Me.lblInput3Sub2KbnDUnit1.Text = "円"
    '
    'txtFhyo5_2Kingaku14C
    '
    Me.txtFhyo5_2Kingaku14C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtFhyo5_2Kingaku14C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku14C.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
    Me.txtFhyo5_2Kingaku14C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku14C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku14C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku14C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku14C.Location = New System.Drawing.Point(503, 91)
    Me.txtFhyo5_2Kingaku14C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku14C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku14C.Name = "txtFhyo5_2Kingaku14C"
    Me.txtFhyo5_2Kingaku14C.ReadOnly = True
    Me.txtFhyo5_2Kingaku14C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFhyo5_2Kingaku14C.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku14C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku14C.TabIndex = 65
    Me.txtFhyo5_2Kingaku14C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFhyo5_2Kingaku14C.Value = Nothing
    '
    'txtFhyo5_2Kingaku14B
    '
    Me.txtFhyo5_2Kingaku14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtFhyo5_2Kingaku14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku14B.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
    Me.txtFhyo5_2Kingaku14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku14B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku14B.Location = New System.Drawing.Point(342, 91)
    Me.txtFhyo5_2Kingaku14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku14B.Name = "txtFhyo5_2Kingaku14B"
    Me.txtFhyo5_2Kingaku14B.ReadOnly = True
    Me.txtFhyo5_2Kingaku14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFhyo5_2Kingaku14B.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku14B.TabIndex = 64
    Me.txtFhyo5_2Kingaku14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFhyo5_2Kingaku14B.Value = Nothing
    '
    'txtFhyo5_2Kingaku14A
    '
    Me.txtFhyo5_2Kingaku14A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtFhyo5_2Kingaku14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku14A.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
    Me.txtFhyo5_2Kingaku14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku14A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku14A.Location = New System.Drawing.Point(181, 91)
    Me.txtFhyo5_2Kingaku14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku14A.Name = "txtFhyo5_2Kingaku14A"
    Me.txtFhyo5_2Kingaku14A.ReadOnly = True
    Me.txtFhyo5_2Kingaku14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFhyo5_2Kingaku14A.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku14A.TabIndex = 63
    Me.txtFhyo5_2Kingaku14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFhyo5_2Kingaku14A.Value = Nothing
    '
    'txtFhyo5_2Kingaku13A
    '
    Me.txtFhyo5_2Kingaku13A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku13A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku13A.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
    Me.txtFhyo5_2Kingaku13A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku13A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku13A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku13A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku13A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku13A.Location = New System.Drawing.Point(181, 57)
    Me.txtFhyo5_2Kingaku13A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku13A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku13A.Name = "txtFhyo5_2Kingaku13A"
    Me.txtFhyo5_2Kingaku13A.ReadOnly = True
    Me.txtFhyo5_2Kingaku13A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFhyo5_2Kingaku13A.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku13A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku13A.TabIndex = 59
    Me.txtFhyo5_2Kingaku13A.TabStop = False
    Me.txtFhyo5_2Kingaku13A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFhyo5_2Kingaku13A.Value = Nothing
    '
    'lblFhyo5_2Kingaku18x1
    '
    appearance132.TextHAlignAsString = "Center"
    appearance132.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku18x1.Appearance = appearance132
    Me.lblFhyo5_2Kingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku18x1.JustifyFull = True
    Me.lblFhyo5_2Kingaku18x1.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku18x1.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku18x1.Location = New System.Drawing.Point(25, 248)
    Me.lblFhyo5_2Kingaku18x1.Name = "lblFhyo5_2Kingaku18x1"
    Me.lblFhyo5_2Kingaku18x1.Size = New System.Drawing.Size(132, 20)
    Me.lblFhyo5_2Kingaku18x1.TabIndex = 43
    Me.lblFhyo5_2Kingaku18x1.Text = "第五種事業"
    '
    'lblFhyo5_2Kingaku18x2
    '
    appearance133.TextHAlignAsString = "Center"
    appearance133.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku18x2.Appearance = appearance133
    Me.lblFhyo5_2Kingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku18x2.JustifyFull = True
    Me.lblFhyo5_2Kingaku18x2.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku18x2.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku18x2.Location = New System.Drawing.Point(25, 266)
    Me.lblFhyo5_2Kingaku18x2.Name = "lblFhyo5_2Kingaku18x2"
    Me.lblFhyo5_2Kingaku18x2.Size = New System.Drawing.Size(132, 20)
    Me.lblFhyo5_2Kingaku18x2.TabIndex = 44
    Me.lblFhyo5_2Kingaku18x2.Text = "（サービス業等）"
    '
    'lblKomokuBango18
    '
    appearance134.TextHAlignAsString = "Center"
    appearance134.TextVAlignAsString = "Middle"
    Me.lblKomokuBango18.Appearance = appearance134
    Me.lblKomokuBango18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblKomokuBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKomokuBango18.Location = New System.Drawing.Point(158, 248)
    Me.lblKomokuBango18.Name = "lblKomokuBango18"
    Me.lblKomokuBango18.Size = New System.Drawing.Size(20, 40)
    Me.lblKomokuBango18.TabIndex = 45
    Me.lblKomokuBango18.Text = "⑱"
    '
    'lblFhyo5_2Kingaku17x1
    '
    appearance135.TextHAlignAsString = "Center"
    appearance135.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku17x1.Appearance = appearance135
    Me.lblFhyo5_2Kingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku17x1.JustifyFull = True
    Me.lblFhyo5_2Kingaku17x1.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku17x1.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku17x1.Location = New System.Drawing.Point(25, 208)
    Me.lblFhyo5_2Kingaku17x1.Name = "lblFhyo5_2Kingaku17x1"
    Me.lblFhyo5_2Kingaku17x1.Size = New System.Drawing.Size(132, 20)
    Me.lblFhyo5_2Kingaku17x1.TabIndex = 36
    Me.lblFhyo5_2Kingaku17x1.Text = "第四種事業"
    '
    'lblFhyo5_2Kingaku17x2
    '
    appearance136.TextHAlignAsString = "Center"
    appearance136.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku17x2.Appearance = appearance136
    Me.lblFhyo5_2Kingaku17x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku17x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku17x2.JustifyFull = True
    Me.lblFhyo5_2Kingaku17x2.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku17x2.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku17x2.Location = New System.Drawing.Point(25, 227)
    Me.lblFhyo5_2Kingaku17x2.Name = "lblFhyo5_2Kingaku17x2"
    Me.lblFhyo5_2Kingaku17x2.Size = New System.Drawing.Size(132, 20)
    Me.lblFhyo5_2Kingaku17x2.TabIndex = 37
    Me.lblFhyo5_2Kingaku17x2.Text = "（その他）"
    '
    'lblKomokuBango17
    '
    appearance137.TextHAlignAsString = "Center"
    appearance137.TextVAlignAsString = "Middle"
    Me.lblKomokuBango17.Appearance = appearance137
    Me.lblKomokuBango17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblKomokuBango17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKomokuBango17.Location = New System.Drawing.Point(158, 207)
    Me.lblKomokuBango17.Name = "lblKomokuBango17"
    Me.lblKomokuBango17.Size = New System.Drawing.Size(20, 40)
    Me.lblKomokuBango17.TabIndex = 38
    Me.lblKomokuBango17.Text = "⑰"
    '
    'txtFhyo5_2Kingaku18D
    '
    Me.txtFhyo5_2Kingaku18D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku18D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku18D.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
    Me.txtFhyo5_2Kingaku18D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku18D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku18D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku18D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku18D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku18D.Location = New System.Drawing.Point(664, 255)
    Me.txtFhyo5_2Kingaku18D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku18D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku18D.Name = "txtFhyo5_2Kingaku18D"
    Me.txtFhyo5_2Kingaku18D.ReadOnly = True
    Me.txtFhyo5_2Kingaku18D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFhyo5_2Kingaku18D.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku18D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku18D.TabIndex = 82
    Me.txtFhyo5_2Kingaku18D.TabStop = False
    Me.txtFhyo5_2Kingaku18D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFhyo5_2Kingaku18D.Value = Nothing
    '
    'JalnorexLine42
    '
    Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine42.Location = New System.Drawing.Point(24, 247)
    Me.JalnorexLine42.Name = "JalnorexLine42"
    Me.JalnorexLine42.Size = New System.Drawing.Size(798, 1)
    Me.JalnorexLine42.TabIndex = 100
    Me.JalnorexLine42.TabStop = False
    '
    'txtFhyo5_2Kingaku17D
    '
    Me.txtFhyo5_2Kingaku17D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku17D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku17D.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
    Me.txtFhyo5_2Kingaku17D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku17D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku17D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku17D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku17D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku17D.Location = New System.Drawing.Point(664, 214)
    Me.txtFhyo5_2Kingaku17D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku17D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku17D.Name = "txtFhyo5_2Kingaku17D"
    Me.txtFhyo5_2Kingaku17D.ReadOnly = True
    Me.txtFhyo5_2Kingaku17D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFhyo5_2Kingaku17D.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku17D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku17D.TabIndex = 78
    Me.txtFhyo5_2Kingaku17D.TabStop = False
    Me.txtFhyo5_2Kingaku17D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFhyo5_2Kingaku17D.Value = Nothing
    '
    'JalnorexLine43
    '
    Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine43.Location = New System.Drawing.Point(25, 206)
    Me.JalnorexLine43.Name = "JalnorexLine43"
    Me.JalnorexLine43.Size = New System.Drawing.Size(798, 1)
    Me.JalnorexLine43.TabIndex = 96
    Me.JalnorexLine43.TabStop = False
    '
    'lblFhyo5_2Kingaku16x1
    '
    appearance138.TextHAlignAsString = "Center"
    appearance138.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku16x1.Appearance = appearance138
    Me.lblFhyo5_2Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku16x1.JustifyFull = True
    Me.lblFhyo5_2Kingaku16x1.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku16x1.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku16x1.Location = New System.Drawing.Point(25, 168)
    Me.lblFhyo5_2Kingaku16x1.Name = "lblFhyo5_2Kingaku16x1"
    Me.lblFhyo5_2Kingaku16x1.Size = New System.Drawing.Size(132, 20)
    Me.lblFhyo5_2Kingaku16x1.TabIndex = 29
    Me.lblFhyo5_2Kingaku16x1.Text = "第三種事業"
    '
    'lblFhyo5_2Kingaku16x2
    '
    appearance139.TextHAlignAsString = "Center"
    appearance139.TextVAlignAsString = "Middle"
    Me.lblFhyo5_2Kingaku16x2.Appearance = appearance139
    Me.lblFhyo5_2Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblFhyo5_2Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblFhyo5_2Kingaku16x2.JustifyFull = True
    Me.lblFhyo5_2Kingaku16x2.JustifyPaddingLeft = 1
    Me.lblFhyo5_2Kingaku16x2.JustifyPaddingRight = 1
    Me.lblFhyo5_2Kingaku16x2.Location = New System.Drawing.Point(25, 186)
    Me.lblFhyo5_2Kingaku16x2.Name = "lblFhyo5_2Kingaku16x2"
    Me.lblFhyo5_2Kingaku16x2.Size = New System.Drawing.Size(132, 20)
    Me.lblFhyo5_2Kingaku16x2.TabIndex = 30
    Me.lblFhyo5_2Kingaku16x2.Text = "（製造業等）"
    '
    'txtFhyo5_2Kingaku16D
    '
    Me.txtFhyo5_2Kingaku16D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku16D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku16D.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
    Me.txtFhyo5_2Kingaku16D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku16D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku16D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku16D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku16D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku16D.Location = New System.Drawing.Point(664, 173)
    Me.txtFhyo5_2Kingaku16D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku16D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku16D.Name = "txtFhyo5_2Kingaku16D"
    Me.txtFhyo5_2Kingaku16D.ReadOnly = True
    Me.txtFhyo5_2Kingaku16D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtFhyo5_2Kingaku16D.Size = New System.Drawing.Size(156, 25)
    Me.txtFhyo5_2Kingaku16D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku16D.TabIndex = 74
    Me.txtFhyo5_2Kingaku16D.TabStop = False
    Me.txtFhyo5_2Kingaku16D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtFhyo5_2Kingaku16D.Value = Nothing
    '
    'txtFhyo5_2Kingaku15D
    '
    Me.txtFhyo5_2Kingaku15D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku15D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtFhyo5_2Kingaku15D.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrEmpty
    Me.txtFhyo5_2Kingaku15D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtFhyo5_2Kingaku15D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku15D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtFhyo5_2Kingaku15D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.txtFhyo5_2Kingaku15D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtFhyo5_2Kingaku15D.Location = New System.Drawing.Point(664, 132)
    Me.txtFhyo5_2Kingaku15D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
    Me.txtFhyo5_2Kingaku15D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    Me.txtFhyo5_2Kingaku15D.Name = "txtFhyo5_2Kingaku15D"
    Me.txtFhyo5_2Kingaku15D.ReadOnly = True
  End Sub

#Region " Windows フォーム デザイナで生成されたコード "
#End Region

End Class
