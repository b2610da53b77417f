Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
#If isTrial Then
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
#End If
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Public Class frmShzKazeiTorihikiN
	Inherits frmShzTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtKamoku2C
        '
        Me.txtKamoku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku2C.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2C.TabIndex = 92
        Me.txtKamoku2C.TabStop = False
        Me.txtKamoku2C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKamoku2C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKamoku2C.Value = Nothing
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine121.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine121.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine121.Location = New System.Drawing.Point(543, 717)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine121.TabIndex = 1141
        Me.JalnorexLine121.TabStop = False
        '
        'txtKamoku2B
        '
        Me.txtKamoku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku2B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKamoku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku2B.Location = New System.Drawing.Point(382, 719)
        Me.txtKamoku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku2B.Name = "txtKamoku2B"
        Me.txtKamoku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku2B.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2B.TabIndex = 91
        Me.txtKamoku2B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKamoku2B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKamoku2B.Value = Nothing
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine122.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine122.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine122.Location = New System.Drawing.Point(380, 717)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine122.TabIndex = 1139
        Me.JalnorexLine122.TabStop = False
        '
        'txtKamoku2A
        '
        Me.txtKamoku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku2A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKamoku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku2A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku2A.Location = New System.Drawing.Point(219, 719)
        Me.txtKamoku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku2A.Name = "txtKamoku2A"
        Me.txtKamoku2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku2A.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku2A.TabIndex = 90
        Me.txtKamoku2A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKamoku2A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKamoku2A.Value = Nothing
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine123.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine123.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine123.Location = New System.Drawing.Point(217, 717)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine123.TabIndex = 1137
        Me.JalnorexLine123.TabStop = False
        '
        'txtKamoku1C
        '
        Me.txtKamoku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku1C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKamoku1C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKamoku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1C.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku1C.Location = New System.Drawing.Point(545, 695)
        Me.txtKamoku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku1C.Name = "txtKamoku1C"
        Me.txtKamoku1C.ReadOnly = True
        Me.txtKamoku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku1C.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1C.TabIndex = 88
        Me.txtKamoku1C.TabStop = False
        Me.txtKamoku1C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKamoku1C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKamoku1C.Value = Nothing
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine124.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine124.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine124.Location = New System.Drawing.Point(543, 693)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine124.TabIndex = 1135
        Me.JalnorexLine124.TabStop = False
        '
        'txtKamoku1B
        '
        Me.txtKamoku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku1B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKamoku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1B.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku1B.Location = New System.Drawing.Point(382, 695)
        Me.txtKamoku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku1B.Name = "txtKamoku1B"
        Me.txtKamoku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku1B.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1B.TabIndex = 87
        Me.txtKamoku1B.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKamoku1B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKamoku1B.Value = Nothing
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine125.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine125.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine125.Location = New System.Drawing.Point(380, 693)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine125.TabIndex = 1133
        Me.JalnorexLine125.TabStop = False
        '
        'txtKamoku1A
        '
        Me.txtKamoku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKamoku1A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKamoku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamoku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKamoku1A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKamoku1A.Location = New System.Drawing.Point(219, 695)
        Me.txtKamoku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKamoku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKamoku1A.Name = "txtKamoku1A"
        Me.txtKamoku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamoku1A.Size = New System.Drawing.Size(160, 21)
        Me.txtKamoku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamoku1A.TabIndex = 86
        Me.txtKamoku1A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKamoku1A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKamoku1A.Value = Nothing
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine126.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine126.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine126.Location = New System.Drawing.Point(217, 693)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine126.TabIndex = 1131
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine117.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine117.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleBottomLine
        Me.JalnorexLine117.Location = New System.Drawing.Point(544, 670)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine117.TabIndex = 1130
        Me.JalnorexLine117.TabStop = False
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine118.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine118.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine118.Location = New System.Drawing.Point(543, 669)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine118.TabIndex = 1129
        Me.JalnorexLine118.TabStop = False
        '
        'txtKasidaorekinB
        '
        Me.txtKasidaorekinB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasidaorekinB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasidaorekinB.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKasidaorekinB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaorekinB.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaorekinB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasidaorekinB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaorekinB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKasidaorekinB.Location = New System.Drawing.Point(382, 671)
        Me.txtKasidaorekinB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKasidaorekinB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKasidaorekinB.Name = "txtKasidaorekinB"
        Me.txtKasidaorekinB.ReadOnly = True
        Me.txtKasidaorekinB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKasidaorekinB.Size = New System.Drawing.Size(160, 21)
        Me.txtKasidaorekinB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaorekinB.TabIndex = 83
        Me.txtKasidaorekinB.TabStop = False
        Me.txtKasidaorekinB.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKasidaorekinB.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKasidaorekinB.Value = Nothing
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine119.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine119.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine119.Location = New System.Drawing.Point(380, 669)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine119.TabIndex = 1127
        Me.JalnorexLine119.TabStop = False
        '
        'txtKasidaorekinA
        '
        Me.txtKasidaorekinA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasidaorekinA.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKasidaorekinA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaorekinA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaorekinA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasidaorekinA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaorekinA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKasidaorekinA.Location = New System.Drawing.Point(219, 671)
        Me.txtKasidaorekinA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKasidaorekinA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKasidaorekinA.Name = "txtKasidaorekinA"
        Me.txtKasidaorekinA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKasidaorekinA.Size = New System.Drawing.Size(160, 21)
        Me.txtKasidaorekinA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaorekinA.TabIndex = 82
        Me.txtKasidaorekinA.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKasidaorekinA.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKasidaorekinA.Value = Nothing
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine120.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine120.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine120.Location = New System.Drawing.Point(217, 669)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine120.TabIndex = 1125
        Me.JalnorexLine120.TabStop = False
        '
        'txtTotikairyohiC
        '
        Me.txtTotikairyohiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotikairyohiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotikairyohiC.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotikairyohiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotikairyohiC.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotikairyohiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotikairyohiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotikairyohiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTotikairyohiC.Location = New System.Drawing.Point(545, 647)
        Me.txtTotikairyohiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTotikairyohiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTotikairyohiC.Name = "txtTotikairyohiC"
        Me.txtTotikairyohiC.ReadOnly = True
        Me.txtTotikairyohiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotikairyohiC.Size = New System.Drawing.Size(160, 21)
        Me.txtTotikairyohiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotikairyohiC.TabIndex = 81
        Me.txtTotikairyohiC.TabStop = False
        Me.txtTotikairyohiC.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotikairyohiC.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotikairyohiC.Value = Nothing
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine114.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine114.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine114.Location = New System.Drawing.Point(543, 645)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine114.TabIndex = 1123
        Me.JalnorexLine114.TabStop = False
        '
        'txtTotikairyohiB
        '
        Me.txtTotikairyohiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotikairyohiB.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotikairyohiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotikairyohiB.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotikairyohiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotikairyohiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotikairyohiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTotikairyohiB.Location = New System.Drawing.Point(382, 647)
        Me.txtTotikairyohiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTotikairyohiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTotikairyohiB.Name = "txtTotikairyohiB"
        Me.txtTotikairyohiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotikairyohiB.Size = New System.Drawing.Size(160, 21)
        Me.txtTotikairyohiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotikairyohiB.TabIndex = 80
        Me.txtTotikairyohiB.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotikairyohiB.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotikairyohiB.Value = Nothing
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine115.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine115.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine115.Location = New System.Drawing.Point(380, 645)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine115.TabIndex = 1121
        Me.JalnorexLine115.TabStop = False
        '
        'txtTotikairyohiA
        '
        Me.txtTotikairyohiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotikairyohiA.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotikairyohiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotikairyohiA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotikairyohiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotikairyohiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotikairyohiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTotikairyohiA.Location = New System.Drawing.Point(219, 647)
        Me.txtTotikairyohiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTotikairyohiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTotikairyohiA.Name = "txtTotikairyohiA"
        Me.txtTotikairyohiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotikairyohiA.Size = New System.Drawing.Size(160, 21)
        Me.txtTotikairyohiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotikairyohiA.TabIndex = 79
        Me.txtTotikairyohiA.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotikairyohiA.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotikairyohiA.Value = Nothing
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine116.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine116.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer
        Me.JalnorexLine116.Location = New System.Drawing.Point(217, 645)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine116.TabIndex = 1119
        Me.JalnorexLine116.TabStop = False
        '
        'txtTidaiTinsyakuryoC
        '
        Me.txtTidaiTinsyakuryoC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTidaiTinsyakuryoC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTidaiTinsyakuryoC.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTidaiTinsyakuryoC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiTinsyakuryoC.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiTinsyakuryoC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTidaiTinsyakuryoC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTidaiTinsyakuryoC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTidaiTinsyakuryoC.Location = New System.Drawing.Point(545, 623)
        Me.txtTidaiTinsyakuryoC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTidaiTinsyakuryoC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTidaiTinsyakuryoC.Name = "txtTidaiTinsyakuryoC"
        Me.txtTidaiTinsyakuryoC.ReadOnly = True
        Me.txtTidaiTinsyakuryoC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTidaiTinsyakuryoC.Size = New System.Drawing.Size(160, 21)
        Me.txtTidaiTinsyakuryoC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTidaiTinsyakuryoC.TabIndex = 78
        Me.txtTidaiTinsyakuryoC.TabStop = False
        Me.txtTidaiTinsyakuryoC.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTidaiTinsyakuryoC.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTidaiTinsyakuryoC.Value = Nothing
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine111.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine111.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Integer

    End Sub
#End Region

End Class
