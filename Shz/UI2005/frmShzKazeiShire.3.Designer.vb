Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports GrapeCity.Win.Input

Partial Public Class frmShzKazeiShire
    Inherits frmShzTreePageBase

    '**********************************************************************************
    '■関数名　     ：InitializeComponentPart2 
    '■機能概要　　 ：コンポーネント初期化処理群２
    '■引数情報　　 ：なし
    '■戻り値情報　 ：なし
    '■補足説明　　 ：なし
    '**********************************************************************************
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim appearance42 As New Infragistics.Win.Appearance
        Dim appearance43 As New Infragistics.Win.Appearance
        Dim appearance44 As New Infragistics.Win.Appearance
        '
        'txtSEigyo2
        '
        Me.txtSEigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSEigyo2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSEigyo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSEigyo2.Location = New System.Drawing.Point(608, 62)
        Me.txtSEigyo2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSEigyo2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSEigyo2.Name = "txtSEigyo2"
        Me.txtSEigyo2.ReadOnly = True
        Me.txtSEigyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSEigyo2.Size = New System.Drawing.Size(160, 25)
        Me.txtSEigyo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSEigyo2.TabIndex = 2
        Me.txtSEigyo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSEigyo2.Value = Nothing
        '
        'txtSEigyo1
        '
        Me.txtSEigyo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSEigyo1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSEigyo1.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSEigyo1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSEigyo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSEigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSEigyo1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSEigyo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSEigyo1.Location = New System.Drawing.Point(608, 12)
        Me.txtSEigyo1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSEigyo1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSEigyo1.Name = "txtSEigyo1"
        Me.txtSEigyo1.ReadOnly = True
        Me.txtSEigyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSEigyo1.Size = New System.Drawing.Size(160, 25)
        Me.txtSEigyo1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSEigyo1.SpinPosition = GrapeCity.Win.Input.SpinPosition.Middle
        Me.txtSEigyo1.TabIndex = 1
        Me.txtSEigyo1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSEigyo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSEigyo1.Value = Nothing
        '
        'lblMaru5
        '
        Me.lblMaru5.BackColor = System.Drawing.Color.LightGray
        Me.lblMaru5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru5.IsEllipse = True
        Me.lblMaru5.Location = New System.Drawing.Point(371, 220)
        Me.lblMaru5.Name = "lblMaru5"
        Me.lblMaru5.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru5.TabIndex = 544
        Me.lblMaru5.TabStop = False
        Me.lblMaru5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblMaru6
        '
        Me.lblMaru6.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaru6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru6.IsEllipse = True
        Me.lblMaru6.Location = New System.Drawing.Point(371, 270)
        Me.lblMaru6.Name = "lblMaru6"
        Me.lblMaru6.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru6.TabIndex = 543
        Me.lblMaru6.TabStop = False
        Me.lblMaru6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblMaru4
        '
        Me.lblMaru4.BackColor = System.Drawing.Color.LightGray
        Me.lblMaru4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru4.IsEllipse = True
        Me.lblMaru4.Location = New System.Drawing.Point(371, 172)
        Me.lblMaru4.Name = "lblMaru4"
        Me.lblMaru4.Size = New System.Drawing.Size(17, 17)
        Me.lblMaru4.TabIndex = 542
        Me.lblMaru4.TabStop = False
        Me.lblMaru4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblMaru3
        '
        Me.lblMaru3.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaru3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru3.IsEllipse = True
        Me.lblMaru3.Location = New System.Drawing.Point(377, 125)
        Me.lblMaru3.Name = "lblMaru3"
        Me.lblMaru3.Size = New System.Drawing.Size(15, 15)
        Me.lblMaru3.TabIndex = 541
        Me.lblMaru3.TabStop = False
        Me.lblMaru3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblMaru2
        '
        Me.lblMaru2.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaru2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru2.IsEllipse = True
        Me.lblMaru2.Location = New System.Drawing.Point(377, 75)
        Me.lblMaru2.Name = "lblMaru2"
        Me.lblMaru2.Size = New System.Drawing.Size(15, 15)
        Me.lblMaru2.TabIndex = 540
        Me.lblMaru2.TabStop = False
        Me.lblMaru2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblMaru1
        '
        Me.lblMaru1.BackColor = System.Drawing.SystemColors.Control
        Me.lblMaru1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru1.IsEllipse = True
        Me.lblMaru1.Location = New System.Drawing.Point(377, 26)
        Me.lblMaru1.Name = "lblMaru1"
        Me.lblMaru1.Size = New System.Drawing.Size(15, 15)
        Me.lblMaru1.TabIndex = 532
        Me.lblMaru1.TabStop = False
        Me.lblMaru1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblNaiyo3
        '
        appearance42.TextHAlignAsString = "Center"
        Me.lblNaiyo3.Appearance = appearance42
        Me.lblNaiyo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo3.JustifyFull = True
        Me.lblNaiyo3.Location = New System.Drawing.Point(59, 126)
        Me.lblNaiyo3.Name = "lblNaiyo3"
        Me.lblNaiyo3.Size = New System.Drawing.Size(461, 17)
        Me.lblNaiyo3.TabIndex = 539
        Me.lblNaiyo3.Text = "（課税取引金額計算表（事業所得用）の③Ｃ欄の金額と32Ｃ欄の金額の合計額）"
        '
        'lblNaiyo2
        '
        appearance43.TextHAlignAsString = "Center"
        Me.lblNaiyo2.Appearance = appearance43
        Me.lblNaiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiyo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNaiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiyo2.JustifyFull = True
        Me.lblNaiyo2.Location = New System.Drawing.Point(59, 76)
        Me.lblNaiyo2.Name = "lblNaiyo2"
        Me.lblNaiyo2.Size = New System.Drawing.Size(461, 17)
        Me.lblNaiyo2.TabIndex = 538
        Me.lblNaiyo2.Text = "（課税取引金額計算表（事業所得用）の③Ｂ欄の金額と32Ｂ欄の金額の合計額）"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(775, 0)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(2, 984)
        Me.JalnorexLine39.TabIndex = 531
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(1, -2)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine38.TabIndex = 536
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine36.LineWidth = 2
        Me.JalnorexLine36.Location = New System.Drawing.Point(1, 734)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine36.TabIndex = 534
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(1, 588)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine35.TabIndex = 533
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 440)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine34.TabIndex = 532
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 294)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(775, 2)
        Me.JalnorexLine33.TabIndex = 531
        Me.JalnorexLine33.TabStop = False
        '
        'txtSKekka17
        '
        Me.txtSKekka17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSKekka17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSKekka17.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSKekka17.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSKekka17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSKekka17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSKekka17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSKekka17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSKekka17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSKekka17.Location = New System.Drawing.Point(608, 872)
        Me.txtSKekka17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSKekka17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSKekka17.Name = "txtSKekka17"
        Me.txtSKekka17.ReadOnly = True
        Me.txtSKekka17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSKekka17.Size = New System.Drawing.Size(160, 25)
        Me.txtSKekka17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSKekka17.TabIndex = 23
        Me.txtSKekka17.TabStop = False
        Me.txtSKekka17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSKekka17.Value = Nothing
        '
        'lblSetumei17
        '
        Me.lblSetumei17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSetumei17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetumei17.Location = New System.Drawing.Point(48, 912)
        Me.lblSetumei17.Name = "lblSetumei17"
        Me.lblSetumei17.Size = New System.Drawing.Size(441, 32)
        Me.lblSetumei17.TabIndex = 117
        Me.lblSetumei17.Text = "税抜経理方式によっている場合は、⑯欄の金額に輸入取引以外の取引に係る仮払消費税等の金額を加算して計算します。"
        '
        'linWaru
        '
        Me.linWaru.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.linWaru.Location = New System.Drawing.Point(319, 873)
        Me.linWaru.Name = "linWaru"
        Me.linWaru.Size = New System.Drawing.Size(39, 1)
        Me.linWaru.TabIndex = 116
        Me.linWaru.TabStop = False
        '
        'lbl105
        '
        Me.lbl105.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl105.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl105.Location = New System.Drawing.Point(324, 876)
        Me.lbl105.Name = "lbl105"
        Me.lbl105.Size = New System.Drawing.Size(29, 15)
        Me.lbl105.TabIndex = 115
        Me.lbl105.Text = "105"
        '
        'lbl4
        '
        appearance44.TextHAlignAsString = "Center"
        Me.lbl4.Appearance = appearance44
        Me.lbl4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4.Location = New System.Drawing.Point(324, 855)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(29, 15)
        Me.lbl4.TabIndex = 114
        Me.lbl4.Text = "4"
        '
        'lblKeisan1
        '
        Me.lblKeisan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisan1.Location = New System.Drawing.Point(263, 865)
        Me.lblKeisan1.Name = "lblKeisan1"
        Me.lblKeisan1.Size = New System.Drawing.Size(52, 14)
        Me.lblKeisan1.TabIndex = 113
        Me.lblKeisan1.Text = "円　Ｘ"
        '
        'txtSKeisan16
        '
        Me.txtSKeisan16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSKeisan16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSKeisan16.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSKeisan16.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSKeisan16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSKeisan16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSKeisan16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSKeisan16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSKeisan16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSKeisan16.Location = New System.Drawing.Point(91, 860)
        Me.txtSKeisan16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSKeisan16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSKeisan16.Name = "txtSKeisan16"
        Me.txtSKeisan16.ReadOnly = True
        Me.txtSKeisan16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSKeisan16.Size = New System.Drawing.Size(160, 25)
        Me.txtSKeisan16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSKeisan16.TabIndex = 22
        Me.txtSKeisan16.TabStop = False
        Me.txtSKeisan16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSKeisan16.Value = Nothing
        '
        'lbl16Kingaku
        '
        Me.lbl16Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl16Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16Kingaku.Location = New System.Drawing.Point(83, 832)
        Me.lbl16Kingaku.Name = "lbl16Kingaku"
        Me.lbl16Kingaku.Size = New System.Drawing.Size(114, 14)
        Me.lbl16Kingaku.TabIndex = 111
        Me.lbl16Kingaku.Text = "（⑯の金額）"
        '
        'txtSTotal16
        '
        Me.txtSTotal16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSTotal16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSTotal16.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSTotal16.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSTotal16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSTotal16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSTotal16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSTotal16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSTotal16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSTotal16.Location = New System.Drawing.Point(608, 748)
        Me.txtSTotal16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSTotal16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSTotal16.Name = "txtSTotal16"
        Me.txtSTotal16.ReadOnly = True
        Me.txtSTotal16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSTotal16.Size = New System.Drawing.Size(160, 25)
        Me.txtSTotal16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSTotal16.TabIndex = 0
        Me.txtSTotal16.TabStop = False
        Me.txtSTotal16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSTotal16.Value = Nothing
        '
        'txtSShisan15
        '
        Me.txtSShisan15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSShisan15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSShisan15.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSShisan15.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSShisan15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShisan15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShisan15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSShisan15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShisan15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSShisan15.Location = New System.Drawing.Point(608, 699)
        Me.txtSShisan15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSShisan15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSShisan15.Name = "txtSShisan15"
        Me.txtSShisan15.ReadOnly = True
        Me.txtSShisan15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSShisan15.Size = New System.Drawing.Size(160, 25)
        Me.txtSShisan15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShisan15.TabIndex = 0
        Me.txtSShisan15.TabStop = False
        Me.txtSShisan15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSShisan15.Value = Nothing
        '
        'txtSShisan14
        '
        Me.txtSShisan14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSShisan14.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSShisan14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShisan14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShisan14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSShisan14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShisan14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSShisan14.Location = New System.Drawing.Point(608, 650)
        Me.txtSShisan14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSShisan14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSShisan14.Name = "txtSShisan14"
        Me.txtSShisan14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSShisan14.Size = New System.Drawing.Size(160, 25)
        Me.txtSShisan14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShisan14.TabIndex = 11
        Me.txtSShisan14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSShisan14.Value = Nothing
        '
        'txtSShisan13
        '
        Me.txtSShisan13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSShisan13.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSShisan13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShisan13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShisan13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSShisan13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShisan13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSShisan13.Location = New System.Drawing.Point(608, 601)
        Me.txtSShisan13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSShisan13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSShisan13.Name = "txtSShisan13"
        Me.txtSShisan13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSShisan13.Size = New System.Drawing.Size(160, 25)
        Me.txtSShisan13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShisan13.TabIndex = 10
        Me.txtSShisan13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSShisan13.Value = Nothing
        '
        'txtSShotoku12
        '
        Me.txtSShotoku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSShotoku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSShotoku12.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSShotoku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSShotoku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShotoku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShotoku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSShotoku12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShotoku12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSShotoku12.Location = New System.Drawing.Point(608, 552)
        Me.txtSShotoku12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSShotoku12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSShotoku12.Name = "txtSShotoku12"
        Me.txtSShotoku12.ReadOnly = True
        Me.txtSShotoku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSShotoku12.Size = New System.Drawing.Size(160, 25)
        Me.txtSShotoku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShotoku12.TabIndex = 0
        Me.txtSShotoku12.TabStop = False
        Me.txtSShotoku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSShotoku12.Value = Nothing
        '
        'txtSShotoku11
        '
        Me.txtSShotoku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSShotoku11.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSShotoku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShotoku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShotoku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSShotoku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShotoku11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSShotoku11.Location = New System.Drawing.Point(608, 503)
        Me.txtSShotoku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSShotoku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSShotoku11.Name = "txtSShotoku11"
        Me.txtSShotoku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSShotoku11.Size = New System.Drawing.Size(160, 25)
        Me.txtSShotoku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShotoku11.TabIndex = 9
        Me.txtSShotoku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSShotoku11.Value = Nothing
        '
        'txtSShotoku10
        '
        Me.txtSShotoku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSShotoku10.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSShotoku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShotoku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSShotoku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSShotoku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSShotoku10.ImeMode = System.Windows.Forms.ImeMode.Off
    End Sub

End Class
