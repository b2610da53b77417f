Partial Class frmShzVR051Fuhyo6
    Inherits frmShz8PerTreePageBase

    Friend WithEvents lblTotalC2x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlunder As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents txtFhyo6Kingaku8B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo6Kingaku8No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo6Kingaku8C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo6Kingaku8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo6Kingaku8A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKomoku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuA3x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuB3x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuB3x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuA3x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine34 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblTotalC3x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalC3x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo6Kingaku6x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku6x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku5x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku5x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku3x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku3x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku6x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku1x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku1No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine63 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo6Kingaku2No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine62 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo6Kingaku3No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine61 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo6Kingaku4No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku5No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo6Kingaku6No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    '''<summary>
    '''procedure to manage part of InitializeComponent
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        lblTotalC2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTotalC2x2.JustifyPaddingLeft = 30
        lblTotalC2x2.JustifyPaddingRight = 30
        lblTotalC2x2.Location = New System.Drawing.Point(537, 26)
        lblTotalC2x2.Name = "lblTotalC2x2"
        lblTotalC2x2.Size = New System.Drawing.Size(152, 24)
        lblTotalC2x2.TabIndex = 1010
        lblTotalC2x2.Text = "（Ａ＋Ｂ）"
        Me.pnlunder.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlunder.Controls.Add(Me.txtFhyo6Kingaku8B)
        Me.pnlunder.Controls.Add(Me.JalnorexLine17)
        Me.pnlunder.Controls.Add(Me.JalnorexLine16)
        Me.pnlunder.Controls.Add(Me.lblFhyo6Kingaku8No)
        Me.pnlunder.Controls.Add(Me.JalnorexLine15)
        Me.pnlunder.Controls.Add(Me.txtFhyo6Kingaku8C)
        Me.pnlunder.Controls.Add(Me.lblFhyo6Kingaku8)
        Me.pnlunder.Controls.Add(Me.JalnorexLine14)
        Me.pnlunder.Controls.Add(Me.txtFhyo6Kingaku8A)
        Me.pnlunder.Controls.Add(Me.JalnorexLine13)
        Me.pnlunder.Controls.Add(Me.lblKomoku2)
        Me.pnlunder.Controls.Add(Me.lblZeiritsuA3x2)
        Me.pnlunder.Controls.Add(Me.lblZeiritsuB3x1)
        Me.pnlunder.Controls.Add(Me.lblZeiritsuB3x2)
        Me.pnlunder.Controls.Add(Me.lblZeiritsuA3x1)
        Me.pnlunder.Controls.Add(Me.JalnorexLine34)
        Me.pnlunder.Controls.Add(Me.JalnorexLine12)
        Me.pnlunder.Controls.Add(Me.JalnorexLine28)
        Me.pnlunder.Controls.Add(Me.JalnorexLine29)
        Me.pnlunder.Controls.Add(Me.JalnorexLine30)
        Me.pnlunder.Controls.Add(Me.lblTotalC3x1)
        Me.pnlunder.Controls.Add(Me.lblTotalC3x2)
        Me.pnlunder.Location = New System.Drawing.Point(1, 577)
        Me.pnlunder.Name = "pnlunder"
        Me.pnlunder.Size = New System.Drawing.Size(691, 101)
        Me.pnlunder.TabIndex = 3
        txtFhyo6Kingaku8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFhyo6Kingaku8B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        txtFhyo6Kingaku8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFhyo6Kingaku8B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo6Kingaku8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFhyo6Kingaku8B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFhyo6Kingaku8B.Location = New System.Drawing.Point(391, 63)
        txtFhyo6Kingaku8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo6Kingaku8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo6Kingaku8B.Name = "txtFhyo6Kingaku8B"
        txtFhyo6Kingaku8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFhyo6Kingaku8B.Size = New System.Drawing.Size(138, 24)
        txtFhyo6Kingaku8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo6Kingaku8B.TabIndex = 22
        txtFhyo6Kingaku8B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        txtFhyo6Kingaku8B.Value = Nothing
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(536, 0)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 100)
        Me.JalnorexLine17.TabIndex = 1017
        Me.JalnorexLine17.TabStop = False
        Me.JalnorexLine17.Text = "ｃ"
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(383, 0)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 100)
        Me.JalnorexLine16.TabIndex = 1017
        Me.JalnorexLine16.TabStop = False
        Me.JalnorexLine16.Text = "ｃ"
        appearance216.TextHAlignAsString = "Center"
        appearance216.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku8No.Appearance = appearance216
        lblFhyo6Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku8No.Location = New System.Drawing.Point(208, 53)
        lblFhyo6Kingaku8No.Name = "lblFhyo6Kingaku8No"
        lblFhyo6Kingaku8No.Size = New System.Drawing.Size(19, 44)
        lblFhyo6Kingaku8No.TabIndex = 1016
        lblFhyo6Kingaku8No.Text = "⑧"
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(204, 50)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine15.TabIndex = 1015
        Me.JalnorexLine15.TabStop = False
        txtFhyo6Kingaku8C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFhyo6Kingaku8C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFhyo6Kingaku8C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        txtFhyo6Kingaku8C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtFhyo6Kingaku8C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo6Kingaku8C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo6Kingaku8C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFhyo6Kingaku8C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtFhyo6Kingaku8C.Location = New System.Drawing.Point(544, 63)
        txtFhyo6Kingaku8C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo6Kingaku8C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo6Kingaku8C.Name = "txtFhyo6Kingaku8C"
        txtFhyo6Kingaku8C.ReadOnly = True
        txtFhyo6Kingaku8C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFhyo6Kingaku8C.Size = New System.Drawing.Size(138, 24)
        txtFhyo6Kingaku8C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo6Kingaku8C.TabIndex = 23
        txtFhyo6Kingaku8C.TabStop = False
        txtFhyo6Kingaku8C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        txtFhyo6Kingaku8C.Value = Nothing
        appearance218.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku8.Appearance = appearance218
        lblFhyo6Kingaku8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku8.JustifyFull = True
        lblFhyo6Kingaku8.JustifyPaddingLeft = 1
        lblFhyo6Kingaku8.JustifyPaddingRight = 1
        lblFhyo6Kingaku8.Location = New System.Drawing.Point(3, 69)
        lblFhyo6Kingaku8.Name = "lblFhyo6Kingaku8"
        lblFhyo6Kingaku8.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku8.TabIndex = 1014
        lblFhyo6Kingaku8.Text = "貸倒れに係る税額"
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.LineWidth = 2
        Me.JalnorexLine14.Location = New System.Drawing.Point(229, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(2, 100)
        Me.JalnorexLine14.TabIndex = 1012
        Me.JalnorexLine14.TabStop = False
        txtFhyo6Kingaku8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtFhyo6Kingaku8A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        txtFhyo6Kingaku8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFhyo6Kingaku8A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo6Kingaku8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtFhyo6Kingaku8A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        txtFhyo6Kingaku8A.Location = New System.Drawing.Point(238, 63)
        txtFhyo6Kingaku8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtFhyo6Kingaku8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtFhyo6Kingaku8A.Name = "txtFhyo6Kingaku8A"
        txtFhyo6Kingaku8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtFhyo6Kingaku8A.Size = New System.Drawing.Size(138, 24)
        txtFhyo6Kingaku8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtFhyo6Kingaku8A.TabIndex = 21
        txtFhyo6Kingaku8A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        txtFhyo6Kingaku8A.Value = Nothing
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 50)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(689, 2)
        Me.JalnorexLine13.TabIndex = 1011
        Me.JalnorexLine13.TabStop = False
        appearance214.TextVAlignAsString = "Middle"
        lblKomoku2.Appearance = appearance214
        lblKomoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKomoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKomoku2.JustifyPaddingLeft = 120
        lblKomoku2.JustifyPaddingRight = 120
        lblKomoku2.Location = New System.Drawing.Point(2, 2)
        lblKomoku2.Name = "lblKomoku2"
        lblKomoku2.Size = New System.Drawing.Size(228, 48)
        lblKomoku2.TabIndex = 1007
        lblKomoku2.Text = "　　　項　　　　　　　　目"
        appearance208.TextHAlignAsString = "Center"
        appearance208.TextVAlignAsString = "Top"
        lblZeiritsuA3x2.Appearance = appearance208
        lblZeiritsuA3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuA3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuA3x2.JustifyPaddingLeft = 30
        lblZeiritsuA3x2.JustifyPaddingRight = 30
        lblZeiritsuA3x2.Location = New System.Drawing.Point(231, 26)
        lblZeiritsuA3x2.Name = "lblZeiritsuA3x2"
        lblZeiritsuA3x2.Size = New System.Drawing.Size(152, 24)
        lblZeiritsuA3x2.TabIndex = 1008
        lblZeiritsuA3x2.Text = "Ａ"
        appearance209.TextHAlignAsString = "Center"
        appearance209.TextVAlignAsString = "Bottom"
        lblZeiritsuB3x1.Appearance = appearance209
        lblZeiritsuB3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuB3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuB3x1.JustifyPaddingLeft = 30
        lblZeiritsuB3x1.JustifyPaddingRight = 30
        lblZeiritsuB3x1.Location = New System.Drawing.Point(384, 2)
        lblZeiritsuB3x1.Name = "lblZeiritsuB3x1"
        lblZeiritsuB3x1.Size = New System.Drawing.Size(152, 24)
        lblZeiritsuB3x1.TabIndex = 1005
        lblZeiritsuB3x1.Text = "税率7.8％適用分"
        appearance210.TextHAlignAsString = "Center"
        appearance210.TextVAlignAsString = "Top"
        lblZeiritsuB3x2.Appearance = appearance210
        lblZeiritsuB3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuB3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuB3x2.JustifyPaddingLeft = 30
        lblZeiritsuB3x2.JustifyPaddingRight = 30
        lblZeiritsuB3x2.Location = New System.Drawing.Point(384, 26)
        lblZeiritsuB3x2.Name = "lblZeiritsuB3x2"
        lblZeiritsuB3x2.Size = New System.Drawing.Size(152, 24)
        lblZeiritsuB3x2.TabIndex = 1009
        lblZeiritsuB3x2.Text = "Ｂ"
        appearance212.TextHAlignAsString = "Center"
        appearance212.TextVAlignAsString = "Bottom"
        lblZeiritsuA3x1.Appearance = appearance212
        lblZeiritsuA3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZeiritsuA3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZeiritsuA3x1.JustifyPaddingLeft = 30
        lblZeiritsuA3x1.JustifyPaddingRight = 30
        lblZeiritsuA3x1.Location = New System.Drawing.Point(231, 2)
        lblZeiritsuA3x1.Name = "lblZeiritsuA3x1"
        lblZeiritsuA3x1.Size = New System.Drawing.Size(152, 24)
        lblZeiritsuA3x1.TabIndex = 1004
        lblZeiritsuA3x1.Text = "税率6.24％適用分"
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(689, 0)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 100)
        Me.JalnorexLine34.TabIndex = 1003
        Me.JalnorexLine34.TabStop = False
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(690, 2)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 97)
        Me.JalnorexLine12.TabIndex = 892
        Me.JalnorexLine12.TabStop = False
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.LineWidth = 2
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(2, 97)
        Me.JalnorexLine28.TabIndex = 606
        Me.JalnorexLine28.TabStop = False
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.LineWidth = 2
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(691, 2)
        Me.JalnorexLine29.TabIndex = 608
        Me.JalnorexLine29.TabStop = False
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.LineWidth = 2
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 99)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(691, 2)
        Me.JalnorexLine30.TabIndex = 609
        Me.JalnorexLine30.TabStop = False
        appearance203.TextHAlignAsString = "Center"
        appearance203.TextVAlignAsString = "Bottom"
        lblTotalC3x1.Appearance = appearance203
        lblTotalC3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblTotalC3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTotalC3x1.JustifyPaddingLeft = 30
        lblTotalC3x1.JustifyPaddingRight = 30
        lblTotalC3x1.Location = New System.Drawing.Point(537, 2)
        lblTotalC3x1.Name = "lblTotalC3x1"
        lblTotalC3x1.Size = New System.Drawing.Size(152, 24)
        lblTotalC3x1.TabIndex = 1006
        lblTotalC3x1.Text = "合計 Ｃ"
        appearance204.TextHAlignAsString = "Center"
        appearance204.TextVAlignAsString = "Top"
        lblTotalC3x2.Appearance = appearance204
        lblTotalC3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblTotalC3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTotalC3x2.JustifyPaddingLeft = 30
        lblTotalC3x2.JustifyPaddingRight = 30
        lblTotalC3x2.Location = New System.Drawing.Point(537, 26)
        lblTotalC3x2.Name = "lblTotalC3x2"
        lblTotalC3x2.Size = New System.Drawing.Size(152, 24)
        lblTotalC3x2.TabIndex = 1010
        lblTotalC3x2.Text = "（Ａ＋Ｂ）"
        Me.pnlLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlLabel.Controls.Add(Me.JalnorexLine2)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine1)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine40)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku6x3)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku6x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku1x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku5x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku5x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku3x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku3x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku4)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku6x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku1x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku1No)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine63)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku2No)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine62)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku3No)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine61)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku4No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku5No)
        Me.pnlLabel.Controls.Add(Me.lblFhyo6Kingaku6No)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine3)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine57)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine42)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine50)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine51)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine41)
        Me.pnlLabel.Controls.Add(Me.lblKbn)
        Me.pnlLabel.Location = New System.Drawing.Point(1, 38)
        Me.pnlLabel.Name = "pnlLabel"
        Me.pnlLabel.Size = New System.Drawing.Size(230, 352)
        Me.pnlLabel.TabIndex = 1
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 250)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(234, 1)
        Me.JalnorexLine2.TabIndex = 921
        Me.JalnorexLine2.TabStop = False
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 150)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(234, 1)
        Me.JalnorexLine1.TabIndex = 926
        Me.JalnorexLine1.TabStop = False
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(229, 2)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 348)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        appearance217.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku6x3.Appearance = appearance217
        lblFhyo6Kingaku6x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku6x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku6x3.JustifyFull = True
        lblFhyo6Kingaku6x3.JustifyPaddingLeft = 1
        lblFhyo6Kingaku6x3.JustifyPaddingRight = 1
        lblFhyo6Kingaku6x3.Location = New System.Drawing.Point(3, 335)
        lblFhyo6Kingaku6x3.Name = "lblFhyo6Kingaku6x3"
        lblFhyo6Kingaku6x3.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku6x3.TabIndex = 1002
        lblFhyo6Kingaku6x3.Text = "（③＋④－⑤）"
        appearance211.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku6x2.Appearance = appearance211
        lblFhyo6Kingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku6x2.JustifyFull = True
        lblFhyo6Kingaku6x2.JustifyPaddingLeft = 1
        lblFhyo6Kingaku6x2.JustifyPaddingRight = 1
        lblFhyo6Kingaku6x2.Location = New System.Drawing.Point(3, 319)
        lblFhyo6Kingaku6x2.Name = "lblFhyo6Kingaku6x2"
        lblFhyo6Kingaku6x2.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku6x2.TabIndex = 1001
        lblFhyo6Kingaku6x2.Text = "の基礎となる消費税額"
        appearance219.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku1x2.Appearance = appearance219
        lblFhyo6Kingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku1x2.JustifyFull = True
        lblFhyo6Kingaku1x2.JustifyPaddingLeft = 1
        lblFhyo6Kingaku1x2.JustifyPaddingRight = 1
        lblFhyo6Kingaku1x2.Location = New System.Drawing.Point(3, 77)
        lblFhyo6Kingaku1x2.Name = "lblFhyo6Kingaku1x2"
        lblFhyo6Kingaku1x2.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku1x2.TabIndex = 1001
        lblFhyo6Kingaku1x2.Text = "の対価の額"
        appearance215.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku5x2.Appearance = appearance215
        lblFhyo6Kingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku5x2.JustifyFull = True
        lblFhyo6Kingaku5x2.JustifyPaddingLeft = 1
        lblFhyo6Kingaku5x2.JustifyPaddingRight = 1
        lblFhyo6Kingaku5x2.Location = New System.Drawing.Point(3, 277)
        lblFhyo6Kingaku5x2.Name = "lblFhyo6Kingaku5x2"
        lblFhyo6Kingaku5x2.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku5x2.TabIndex = 1000
        lblFhyo6Kingaku5x2.Text = "に係る消費税額"
        appearance213.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku5x1.Appearance = appearance213
        lblFhyo6Kingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku5x1.JustifyFull = True
        lblFhyo6Kingaku5x1.JustifyPaddingLeft = 1
        lblFhyo6Kingaku5x1.JustifyPaddingRight = 1
        lblFhyo6Kingaku5x1.Location = New System.Drawing.Point(3, 262)
        lblFhyo6Kingaku5x1.Name = "lblFhyo6Kingaku5x1"
        lblFhyo6Kingaku5x1.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku5x1.TabIndex = 1000
        lblFhyo6Kingaku5x1.Text = "売上対価の返還等"
        appearance220.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku3x2.Appearance = appearance220
        lblFhyo6Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku3x2.JustifyFull = True
        lblFhyo6Kingaku3x2.JustifyPaddingLeft = 1
        lblFhyo6Kingaku3x2.JustifyPaddingRight = 1
        lblFhyo6Kingaku3x2.Location = New System.Drawing.Point(3, 177)
        lblFhyo6Kingaku3x2.Name = "lblFhyo6Kingaku3x2"
        lblFhyo6Kingaku3x2.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku3x2.TabIndex = 1000
        lblFhyo6Kingaku3x2.Text = "対する消費税額"
        appearance221.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku3x1.Appearance = appearance221
        lblFhyo6Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku3x1.JustifyFull = True
        lblFhyo6Kingaku3x1.JustifyPaddingLeft = 1
        lblFhyo6Kingaku3x1.JustifyPaddingRight = 1
        lblFhyo6Kingaku3x1.Location = New System.Drawing.Point(3, 162)
        lblFhyo6Kingaku3x1.Name = "lblFhyo6Kingaku3x1"
        lblFhyo6Kingaku3x1.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku3x1.TabIndex = 1000
        lblFhyo6Kingaku3x1.Text = "課税標準額に"
        appearance222.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku4.Appearance = appearance222
        lblFhyo6Kingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku4.JustifyFull = True
        lblFhyo6Kingaku4.JustifyPaddingLeft = 1
        lblFhyo6Kingaku4.JustifyPaddingRight = 1
        lblFhyo6Kingaku4.Location = New System.Drawing.Point(3, 219)
        lblFhyo6Kingaku4.Name = "lblFhyo6Kingaku4"
        lblFhyo6Kingaku4.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku4.TabIndex = 1000
        lblFhyo6Kingaku4.Text = "貸倒回収に係る消費税額"
        appearance223.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku6x1.Appearance = appearance223
        lblFhyo6Kingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku6x1.JustifyFull = True
        lblFhyo6Kingaku6x1.JustifyPaddingLeft = 1
        lblFhyo6Kingaku6x1.JustifyPaddingRight = 1
        lblFhyo6Kingaku6x1.Location = New System.Drawing.Point(3, 304)
        lblFhyo6Kingaku6x1.Name = "lblFhyo6Kingaku6x1"
        lblFhyo6Kingaku6x1.Size = New System.Drawing.Size(200, 14)
        lblFhyo6Kingaku6x1.TabIndex = 1000
        lblFhyo6Kingaku6x1.Text = "控除対象仕入税額の計算"
        appearance224.TextVAlignAsString = "Middle"
        lblFhyo6Kingaku2.Appearance = appearance224
        lblFhyo6Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblFhyo6Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblFhyo6Kingaku2.JustifyFull = True
        lblFhyo6Kingaku2.JustifyPaddingLeft = 1
    End Sub

End Class
