Partial Public Class frmShzVR030Fuhyo22
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    Friend WithEvents txtFhyo2_2Kingaku10B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku9A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTotalX1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalX2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuC1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuC2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuB1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuA1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo2_2Kingaku25A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku24A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku26A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku22A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku21A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku18A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku17A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku14A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku10A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku20A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku19A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo2_2Kingaku10B
        '
        Me.txtFhyo2_2Kingaku10B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku10B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku10B.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku10B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku10B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10B.Location = New System.Drawing.Point(146, 420)
        Me.txtFhyo2_2Kingaku10B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku10B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku10B.Name = "txtFhyo2_2Kingaku10B"
        Me.txtFhyo2_2Kingaku10B.ReadOnly = True
        Me.txtFhyo2_2Kingaku10B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku10B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku10B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10B.TabIndex = 12
        Me.txtFhyo2_2Kingaku10B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku10B.Value = Nothing
        '
        'txtFhyo2_2Kingaku9A
        '
        Me.txtFhyo2_2Kingaku9A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku9A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku9A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku9A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku9A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku9A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku9A.Location = New System.Drawing.Point(3, 379)
        Me.txtFhyo2_2Kingaku9A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku9A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku9A.Name = "txtFhyo2_2Kingaku9A"
        Me.txtFhyo2_2Kingaku9A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku9A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku9A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku9A.TabIndex = 7
        Me.txtFhyo2_2Kingaku9A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku9A.Value = Nothing
        '
        'lblTotalX1
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Bottom"
        Me.lblTotalX1.Appearance = Appearance38
        Me.lblTotalX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalX1.JustifyPaddingLeft = 30
        Me.lblTotalX1.JustifyPaddingRight = 30
        Me.lblTotalX1.Location = New System.Drawing.Point(430, 2)
        Me.lblTotalX1.Name = "lblTotalX1"
        Me.lblTotalX1.Size = New System.Drawing.Size(142, 19)
        Me.lblTotalX1.TabIndex = 610
        Me.lblTotalX1.Text = "旧税率分小計 Ｘ"
        '
        'lblTotalX2
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Top"
        Me.lblTotalX2.Appearance = Appearance39
        Me.lblTotalX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalX2.JustifyPaddingLeft = 30
        Me.lblTotalX2.JustifyPaddingRight = 30
        Me.lblTotalX2.Location = New System.Drawing.Point(430, 21)
        Me.lblTotalX2.Name = "lblTotalX2"
        Me.lblTotalX2.Size = New System.Drawing.Size(142, 19)
        Me.lblTotalX2.TabIndex = 681
        Me.lblTotalX2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblZeiritsuC1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuC1.Appearance = Appearance2
        Me.lblZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC1.JustifyPaddingLeft = 30
        Me.lblZeiritsuC1.JustifyPaddingRight = 30
        Me.lblZeiritsuC1.Location = New System.Drawing.Point(287, 2)
        Me.lblZeiritsuC1.Name = "lblZeiritsuC1"
        Me.lblZeiritsuC1.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuC1.TabIndex = 609
        Me.lblZeiritsuC1.Text = "税率6.3％適用分"
        '
        'lblZeiritsuC2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Top"
        Me.lblZeiritsuC2.Appearance = Appearance3
        Me.lblZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC2.JustifyPaddingLeft = 30
        Me.lblZeiritsuC2.JustifyPaddingRight = 30
        Me.lblZeiritsuC2.Location = New System.Drawing.Point(287, 21)
        Me.lblZeiritsuC2.Name = "lblZeiritsuC2"
        Me.lblZeiritsuC2.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuC2.TabIndex = 680
        Me.lblZeiritsuC2.Text = "Ｃ"
        '
        'lblZeiritsuB1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1.Appearance = Appearance4
        Me.lblZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1.JustifyPaddingLeft = 30
        Me.lblZeiritsuB1.JustifyPaddingRight = 30
        Me.lblZeiritsuB1.Location = New System.Drawing.Point(144, 2)
        Me.lblZeiritsuB1.Name = "lblZeiritsuB1"
        Me.lblZeiritsuB1.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuB1.TabIndex = 608
        Me.lblZeiritsuB1.Text = "税率４％適用分"
        '
        'lblZeiritsuA1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1.Appearance = Appearance5
        Me.lblZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA1.JustifyPaddingLeft = 30
        Me.lblZeiritsuA1.JustifyPaddingRight = 30
        Me.lblZeiritsuA1.Location = New System.Drawing.Point(1, 2)
        Me.lblZeiritsuA1.Name = "lblZeiritsuA1"
        Me.lblZeiritsuA1.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuA1.TabIndex = 607
        Me.lblZeiritsuA1.Text = "税率３％適用分"
        '
        'txtFhyo2_2Kingaku25A
        '
        Me.txtFhyo2_2Kingaku25A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku25A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku25A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku25A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku25A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku25A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku25A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku25A.Location = New System.Drawing.Point(3, 1035)
        Me.txtFhyo2_2Kingaku25A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku25A.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku25A.Name = "txtFhyo2_2Kingaku25A"
        Me.txtFhyo2_2Kingaku25A.ReadOnly = True
        Me.txtFhyo2_2Kingaku25A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku25A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku25A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku25A.TabIndex = 65
        Me.txtFhyo2_2Kingaku25A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku25A.Value = Nothing
        '
        'txtFhyo2_2Kingaku24A
        '
        Me.txtFhyo2_2Kingaku24A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku24A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku24A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku24A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku24A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku24A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku24A.Location = New System.Drawing.Point(3, 994)
        Me.txtFhyo2_2Kingaku24A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku24A.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku24A.Name = "txtFhyo2_2Kingaku24A"
        Me.txtFhyo2_2Kingaku24A.ReadOnly = True
        Me.txtFhyo2_2Kingaku24A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku24A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku24A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku24A.TabIndex = 61
        Me.txtFhyo2_2Kingaku24A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku24A.Value = Nothing
        '
        'txtFhyo2_2Kingaku26A
        '
        Me.txtFhyo2_2Kingaku26A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku26A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku26A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku26A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku26A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku26A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku26A.Location = New System.Drawing.Point(3, 1076)
        Me.txtFhyo2_2Kingaku26A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku26A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku26A.Name = "txtFhyo2_2Kingaku26A"
        Me.txtFhyo2_2Kingaku26A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku26A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku26A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku26A.TabIndex = 69
        Me.txtFhyo2_2Kingaku26A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku26A.Value = Nothing
        '
        'txtFhyo2_2Kingaku22A
        '
        Me.txtFhyo2_2Kingaku22A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku22A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku22A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku22A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku22A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku22A.Location = New System.Drawing.Point(3, 912)
        Me.txtFhyo2_2Kingaku22A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku22A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku22A.Name = "txtFhyo2_2Kingaku22A"
        Me.txtFhyo2_2Kingaku22A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku22A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku22A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku22A.TabIndex = 53
        Me.txtFhyo2_2Kingaku22A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku22A.Value = Nothing
        '
        'txtFhyo2_2Kingaku21A
        '
        Me.txtFhyo2_2Kingaku21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku21A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku21A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku21A.Location = New System.Drawing.Point(3, 871)
        Me.txtFhyo2_2Kingaku21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku21A.Name = "txtFhyo2_2Kingaku21A"
        Me.txtFhyo2_2Kingaku21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku21A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku21A.TabIndex = 49
        Me.txtFhyo2_2Kingaku21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku21A.Value = Nothing
        '
        'txtFhyo2_2Kingaku18A
        '
        Me.txtFhyo2_2Kingaku18A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku18A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku18A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku18A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku18A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku18A.Location = New System.Drawing.Point(3, 748)
        Me.txtFhyo2_2Kingaku18A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku18A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku18A.Name = "txtFhyo2_2Kingaku18A"
        Me.txtFhyo2_2Kingaku18A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku18A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku18A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku18A.TabIndex = 37
        Me.txtFhyo2_2Kingaku18A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku18A.Value = Nothing
        '
        'txtFhyo2_2Kingaku17A
        '
        Me.txtFhyo2_2Kingaku17A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku17A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku17A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku17A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku17A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku17A.Location = New System.Drawing.Point(3, 707)
        Me.txtFhyo2_2Kingaku17A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku17A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku17A.Name = "txtFhyo2_2Kingaku17A"
        Me.txtFhyo2_2Kingaku17A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku17A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku17A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku17A.TabIndex = 33
        Me.txtFhyo2_2Kingaku17A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku17A.Value = Nothing
        '
        'txtFhyo2_2Kingaku14A
        '
        Me.txtFhyo2_2Kingaku14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku14A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku14A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku14A.Location = New System.Drawing.Point(3, 584)
        Me.txtFhyo2_2Kingaku14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku14A.Name = "txtFhyo2_2Kingaku14A"
        Me.txtFhyo2_2Kingaku14A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku14A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku14A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku14A.TabIndex = 21
        Me.txtFhyo2_2Kingaku14A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku14A.Value = Nothing
        '
        'txtFhyo2_2Kingaku10A
        '
        Me.txtFhyo2_2Kingaku10A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_2Kingaku10A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku10A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku10A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku10A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku10A.Location = New System.Drawing.Point(3, 420)
        Me.txtFhyo2_2Kingaku10A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku10A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku10A.Name = "txtFhyo2_2Kingaku10A"
        Me.txtFhyo2_2Kingaku10A.ReadOnly = True
        Me.txtFhyo2_2Kingaku10A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku10A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku10A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku10A.TabIndex = 11
        Me.txtFhyo2_2Kingaku10A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku10A.Value = Nothing
        '
        'txtFhyo2_2Kingaku20A
        '
        Me.txtFhyo2_2Kingaku20A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku20A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku20A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku20A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku20A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku20A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku20A.Location = New System.Drawing.Point(3, 830)
        Me.txtFhyo2_2Kingaku20A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku20A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku20A.Name = "txtFhyo2_2Kingaku20A"
        Me.txtFhyo2_2Kingaku20A.ReadOnly = True
        Me.txtFhyo2_2Kingaku20A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2_2Kingaku20A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_2Kingaku20A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku20A.TabIndex = 45
        Me.txtFhyo2_2Kingaku20A.TabStop = False
        Me.txtFhyo2_2Kingaku20A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2_2Kingaku20A.Value = Nothing
        '
        'txtFhyo2_2Kingaku19A
        '
        Me.txtFhyo2_2Kingaku19A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_2Kingaku19A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku19A.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOnEmptied
        Me.txtFhyo2_2Kingaku19A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_2Kingaku19A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku19A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku19A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
