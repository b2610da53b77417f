Imports Jalnorex.Ixvorio.Shz.UI2005.Ikkatu
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Common.UI.Parent.V480
Imports Jalnorex.Ixvorio.Framework.ComFunctions
Imports Jalnorex.Ixvorio.Framework.Dao
Imports Jalnorex.Ixvorio.Shz.Data2005.EntityLibrary
Imports Jalnorex.Ixvorio.Framework.ComUtil
Imports Jalnorex.Ixvorio.Framework.ComConst
Imports Jalnorex.Ixvorio.Framework.ComAttribute
Imports Jalnorex.Ixvorio.Common.Data.SyunyCommon

Partial Public Class frmShz10PerFuhyo52
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''Designer 用メソッドです。コード エディターを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance314 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance315 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'lblFhyo5_2Kingaku32x1
        '
        Me.lblFhyo5_2Kingaku32x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_2Kingaku32x1.TabIndex = 90
        Me.lblFhyo5_2Kingaku32x1.Text = "第三種事業及び第五種事業"
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Hタイプ
        Me.JalnorexLine96.Location = New System.Drawing.Point(0, 411)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine96.TabIndex = 780
        Me.JalnorexLine96.TabStop = False
        '
        'txtFhyo5_2Kingaku32X
        '
        Me.txtFhyo5_2Kingaku32X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku32X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku32X.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku32X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku32X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku32X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku32X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku32X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku32X.Location = New System.Drawing.Point(788, 460)
        Me.txtFhyo5_2Kingaku32X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku32X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku32X.Name = "txtFhyo5_2Kingaku32X"
        Me.txtFhyo5_2Kingaku32X.ReadOnly = True
        Me.txtFhyo5_2Kingaku32X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku32X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku32X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku32X.TabIndex = 136
        Me.txtFhyo5_2Kingaku32X.TabStop = False
        Me.txtFhyo5_2Kingaku32X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku32X.Value = Nothing
        '
        'txtFhyo5_2Kingaku31C
        '
        Me.txtFhyo5_2Kingaku31C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku31C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku31C.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku31C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku31C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31C.Location = New System.Drawing.Point(645, 419)
        Me.txtFhyo5_2Kingaku31C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku31C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku31C.Name = "txtFhyo5_2Kingaku31C"
        Me.txtFhyo5_2Kingaku31C.ReadOnly = True
        Me.txtFhyo5_2Kingaku31C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku31C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku31C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31C.TabIndex = 131
        Me.txtFhyo5_2Kingaku31C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku31C.Value = Nothing
        '
        'txtFhyo5_2Kingaku31B
        '
        Me.txtFhyo5_2Kingaku31B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku31B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku31B.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku31B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku31B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31B.Location = New System.Drawing.Point(502, 419)
        Me.txtFhyo5_2Kingaku31B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku31B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku31B.Name = "txtFhyo5_2Kingaku31B"
        Me.txtFhyo5_2Kingaku31B.ReadOnly = True
        Me.txtFhyo5_2Kingaku31B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku31B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku31B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31B.TabIndex = 130
        Me.txtFhyo5_2Kingaku31B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku31B.Value = Nothing
        '
        'txtFhyo5_2Kingaku31A
        '
        Me.txtFhyo5_2Kingaku31A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku31A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku31A.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku31A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku31A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31A.Location = New System.Drawing.Point(359, 419)
        Me.txtFhyo5_2Kingaku31A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku31A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku31A.Name = "txtFhyo5_2Kingaku31A"
        Me.txtFhyo5_2Kingaku31A.ReadOnly = True
        Me.txtFhyo5_2Kingaku31A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku31A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku31A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31A.TabIndex = 129
        Me.txtFhyo5_2Kingaku31A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku31A.Value = Nothing
        '
        'lblFhyo5_2Kingaku31No
        '
        Appearance314.TextHAlignAsString = "Center"
        Appearance314.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku31No.Appearance = Appearance314
        Me.lblFhyo5_2Kingaku31No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku31No.Location = New System.Drawing.Point(338, 412)
        Me.lblFhyo5_2Kingaku31No.Name = "lblFhyo5_2Kingaku31No"
        Me.lblFhyo5_2Kingaku31No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku31No.TabIndex = 85
        Me.lblFhyo5_2Kingaku31No.Text = "31"
        '
        'lblFhyo5_2Kingaku31x2
        '
        Me.lblFhyo5_2Kingaku31x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku31x2.Location = New System.Drawing.Point(15, 434)
        Me.lblFhyo5_2Kingaku31x2.Name = "lblFhyo5_2Kingaku31x2"
        Me.lblFhyo5_2Kingaku31x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku31x2.TabIndex = 81
        Me.lblFhyo5_2Kingaku31x2.Text = "(⑨F+⑩F)/⑥F ≧75%"
        '
        'lblFhyo5_2Kingaku31x4
        '
        Me.lblFhyo5_2Kingaku31x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku31x4.Location = New System.Drawing.Point(188, 418)
        Me.lblFhyo5_2Kingaku31x4.Name = "lblFhyo5_2Kingaku31x4"
        Me.lblFhyo5_2Kingaku31x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku31x4.TabIndex = 83
        Me.lblFhyo5_2Kingaku31x4.Text = "⑯×70%＋(⑬－⑯)×60%"
        '
        'lblFhyo5_2Kingaku31x5
        '
        Me.lblFhyo5_2Kingaku31x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku31x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku31x5.Location = New System.Drawing.Point(186, 435)
        Me.lblFhyo5_2Kingaku31x5.Name = "lblFhyo5_2Kingaku31x5"
        Me.lblFhyo5_2Kingaku31x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku31x5.TabIndex = 84
        Me.lblFhyo5_2Kingaku31x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku31x3
        '
        Me.lblFhyo5_2Kingaku31x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku31x3.Location = New System.Drawing.Point(161, 429)
        Me.lblFhyo5_2Kingaku31x3.Name = "lblFhyo5_2Kingaku31x3"
        Me.lblFhyo5_2Kingaku31x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku31x3.TabIndex = 82
        Me.lblFhyo5_2Kingaku31x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku31x1
        '
        Me.lblFhyo5_2Kingaku31x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku31x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku31x1.Location = New System.Drawing.Point(2, 418)
        Me.lblFhyo5_2Kingaku31x1.Name = "lblFhyo5_2Kingaku31x1"
        Me.lblFhyo5_2Kingaku31x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_2Kingaku31x1.TabIndex = 80
        Me.lblFhyo5_2Kingaku31x1.Text = "第三種事業及び第四種事業"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Hタイプ
        Me.JalnorexLine95.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine95.TabIndex = 769
        Me.JalnorexLine95.TabStop = False
        '
        'txtFhyo5_2Kingaku31X
        '
        Me.txtFhyo5_2Kingaku31X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku31X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku31X.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku31X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku31X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku31X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku31X.Location = New System.Drawing.Point(788, 419)
        Me.txtFhyo5_2Kingaku31X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku31X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku31X.Name = "txtFhyo5_2Kingaku31X"
        Me.txtFhyo5_2Kingaku31X.ReadOnly = True
        Me.txtFhyo5_2Kingaku31X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku31X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku31X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku31X.TabIndex = 132
        Me.txtFhyo5_2Kingaku31X.TabStop = False
        Me.txtFhyo5_2Kingaku31X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku31X.Value = Nothing
        '
        'txtFhyo5_2Kingaku29C
        '
        Me.txtFhyo5_2Kingaku29C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku29C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku29C.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku29C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29C.Location = New System.Drawing.Point(645, 337)
        Me.txtFhyo5_2Kingaku29C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29C.Name = "txtFhyo5_2Kingaku29C"
        Me.txtFhyo5_2Kingaku29C.ReadOnly = True
        Me.txtFhyo5_2Kingaku29C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku29C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku29C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29C.TabIndex = 123
        Me.txtFhyo5_2Kingaku29C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku29C.Value = Nothing
        '
        'txtFhyo5_2Kingaku29B
        '
        Me.txtFhyo5_2Kingaku29B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku29B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku29B.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku29B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29B.Location = New System.Drawing.Point(502, 337)
        Me.txtFhyo5_2Kingaku29B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29B.Name = "txtFhyo5_2Kingaku29B"
        Me.txtFhyo5_2Kingaku29B.ReadOnly = True
        Me.txtFhyo5_2Kingaku29B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku29B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku29B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29B.TabIndex = 122
        Me.txtFhyo5_2Kingaku29B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku29B.Value = Nothing
        '
        'txtFhyo5_2Kingaku29A
        '
        Me.txtFhyo5_2Kingaku29A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku29A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku29A.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku29A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29A.Location = New System.Drawing.Point(359, 337)
        Me.txtFhyo5_2Kingaku29A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29A.Name = "txtFhyo5_2Kingaku29A"
        Me.txtFhyo5_2Kingaku29A.ReadOnly = True
        Me.txtFhyo5_2Kingaku29A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku29A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku29A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29A.TabIndex = 121
        Me.txtFhyo5_2Kingaku29A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku29A.Value = Nothing
        '
        'lblFhyo5_2Kingaku29No
        '
        Appearance315.TextHAlignAsString = "Center"
        Appearance315.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku29No.Appearance = Appearance315
        Me.lblFhyo5_2Kingaku29No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku29No.Location = New System.Drawing.Point(338, 330)
        Me.lblFhyo5_2Kingaku29No.Name = "lblFhyo5_2Kingaku29No"
        Me.lblFhyo5_2Kingaku29No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku29No.TabIndex = 75
        Me.lblFhyo5_2Kingaku29No.Text = "29"
        '
        'lblFhyo5_2Kingaku29x2
        '
        Me.lblFhyo5_2Kingaku29x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x2.Location = New System.Drawing.Point(15, 352)
        Me.lblFhyo5_2Kingaku29x2.Name = "lblFhyo5_2Kingaku29x2"
        Me.lblFhyo5_2Kingaku29x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku29x2.TabIndex = 71
        Me.lblFhyo5_2Kingaku29x2.Text = "(⑧F+⑪F)/⑥F ≧75%"
        '
        'lblFhyo5_2Kingaku29x4
        '
        Me.lblFhyo5_2Kingaku29x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku29x4.Location = New System.Drawing.Point(188, 336)
        Me.lblFhyo5_2Kingaku29x4.Name = "lblFhyo5_2Kingaku29x4"
        Me.lblFhyo5_2Kingaku29x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku29x4.TabIndex = 73
        Me.lblFhyo5_2Kingaku29x4.Text = "⑮×80%＋(⑬－⑮)×50%"
        '
        'lblFhyo5_2Kingaku29x5
        '
        Me.lblFhyo5_2Kingaku29x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku29x5.Location = New System.Drawing.Point(186, 353)
        Me.lblFhyo5_2Kingaku29x5.Name = "lblFhyo5_2Kingaku29x5"
        Me.lblFhyo5_2Kingaku29x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku29x5.TabIndex = 74
        Me.lblFhyo5_2Kingaku29x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku29x3
        '
        Me.lblFhyo5_2Kingaku29x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x3.Location = New System.Drawing.Point(161, 347)
        Me.lblFhyo5_2Kingaku29x3.Name = "lblFhyo5_2Kingaku29x3"
        Me.lblFhyo5_2Kingaku29x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku29x3.TabIndex = 72
        Me.lblFhyo5_2Kingaku29x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku29x1
        '
        Me.lblFhyo5_2Kingaku29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x1.Location = New System.Drawing.Point(2, 336)
        Me.lblFhyo5_2Kingaku29x1.Name = "lblFhyo5_2Kingaku29x1"
        Me.lblFhyo5_2Kingaku29x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_2Kingaku29x1.TabIndex = 70
        Me.lblFhyo5_2Kingaku29x1.Text = "第二種事業及び第五種事業"
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Hタイプ
        Me.JalnorexLine94.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine94.TabIndex = 758
        Me.JalnorexLine94.TabStop = False
        '
        'txtFhyo5_2Kingaku29X
        '
        Me.txtFhyo5_2Kingaku29X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku29X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku29X.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku29X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku29X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29X.Location = New System.Drawing.Point(788, 337)
        Me.txtFhyo5_2Kingaku29X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29X.Name = "txtFhyo5_2Kingaku29X"
        Me.txtFhyo5_2Kingaku29X.ReadOnly = True
        Me.txtFhyo5_2Kingaku29X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku29X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku29X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29X.TabIndex = 124
        Me.txtFhyo5_2Kingaku29X.TabStop = False
        Me.txtFhyo5_2Kingaku29X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku29X.Value = Nothing
        '
        'txtFhyo5_2Kingaku28C
        '
        Me.txtFhyo5_2Kingaku28C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku28C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28C.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
        Me.txtFhyo5_2Kingaku28C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku28C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku28C.Location = New System.Drawing.Point(645, 296)
        Me.txtFhyo5_2Kingaku28C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku28C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku28C.Name = "txtFhyo5_2Kingaku28C"
        Me.txtFhyo5_2Kingaku28C.ReadOnly = True
        Me.txtFhyo5_2Kingaku28C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku28C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku28C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku28C.TabIndex = 119
        Me.txtFhyo5_2Kingaku28C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku28C.Value = Nothing
        '
        'txtFhyo5_2Kingaku28B
        '
        Me.txtFhyo5_2Kingaku28B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku28B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku28B.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyText
    End Sub
End Class
