Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShzKazeiTorihikiN
	Inherits frmShzTreePageBase

	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
		'
		'txtNosanTanaIgaiKishuA
		'
		Me.txtNosanTanaIgaiKishuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtNosanTanaIgaiKishuA.Name = "txtNosanTanaIgaiKishuA"
		Me.txtNosanTanaIgaiKishuA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNosanTanaIgaiKishuA.Size = New System.Drawing.Size(160, 21)
		Me.txtNosanTanaIgaiKishuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNosanTanaIgaiKishuA.TabIndex = 103
		Me.txtNosanTanaIgaiKishuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtNosanTanaIgaiKishuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNosanTanaIgaiKishuA.Value = Nothing
		'
		'JalnorexLine142
		'
		Me.JalnorexLine142.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine142.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine142.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine142.Location = New System.Drawing.Point(543, 861)
		Me.JalnorexLine142.Name = "JalnorexLine142"
		Me.JalnorexLine142.Size = New System.Drawing.Size(164, 40)
		Me.JalnorexLine142.TabIndex = 1169
		Me.JalnorexLine142.TabStop = False
		'
		'JalnorexLine143
		'
		Me.JalnorexLine143.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine143.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine143.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine143.Location = New System.Drawing.Point(543, 837)
		Me.JalnorexLine143.Name = "JalnorexLine143"
		Me.JalnorexLine143.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine143.TabIndex = 1168
		Me.JalnorexLine143.TabStop = False
		'
		'JalnorexLine144
		'
		Me.JalnorexLine144.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine144.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine144.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine144.Location = New System.Drawing.Point(380, 861)
		Me.JalnorexLine144.Name = "JalnorexLine144"
		Me.JalnorexLine144.Size = New System.Drawing.Size(164, 40)
		Me.JalnorexLine144.TabIndex = 1167
		Me.JalnorexLine144.TabStop = False
		'
		'JalnorexLine145
		'
		Me.JalnorexLine145.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine145.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine145.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine145.Location = New System.Drawing.Point(380, 837)
		Me.JalnorexLine145.Name = "JalnorexLine145"
		Me.JalnorexLine145.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine145.TabIndex = 1166
		Me.JalnorexLine145.TabStop = False
		'
		'JalnorexLine146
		'
		Me.JalnorexLine146.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine146.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine146.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine146.Location = New System.Drawing.Point(217, 861)
		Me.JalnorexLine146.Name = "JalnorexLine146"
		Me.JalnorexLine146.Size = New System.Drawing.Size(164, 40)
		Me.JalnorexLine146.TabIndex = 1165
		Me.JalnorexLine146.TabStop = False
		'
		'JalnorexLine147
		'
		Me.JalnorexLine147.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine147.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine147.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine147.Location = New System.Drawing.Point(217, 837)
		Me.JalnorexLine147.Name = "JalnorexLine147"
		Me.JalnorexLine147.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine147.TabIndex = 1164
		Me.JalnorexLine147.TabStop = False
		'
		'JalnorexLine148
		'
		Me.JalnorexLine148.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine148.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine148.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine148.Location = New System.Drawing.Point(543, 813)
		Me.JalnorexLine148.Name = "JalnorexLine148"
		Me.JalnorexLine148.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine148.TabIndex = 1163
		Me.JalnorexLine148.TabStop = False
		'
		'JalnorexLine149
		'
		Me.JalnorexLine149.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine149.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine149.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine149.Location = New System.Drawing.Point(380, 813)
		Me.JalnorexLine149.Name = "JalnorexLine149"
		Me.JalnorexLine149.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine149.TabIndex = 1162
		Me.JalnorexLine149.TabStop = False
		'
		'JalnorexLine150
		'
		Me.JalnorexLine150.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine150.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine150.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine150.Location = New System.Drawing.Point(217, 813)
		Me.JalnorexLine150.Name = "JalnorexLine150"
		Me.JalnorexLine150.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine150.TabIndex = 1161
		Me.JalnorexLine150.TabStop = False
		'
		'txtKeihiSyokeiC
		'
		Me.txtKeihiSyokeiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeihiSyokeiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKeihiSyokeiC.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtKeihiSyokeiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeihiSyokeiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKeihiSyokeiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKeihiSyokeiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKeihiSyokeiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKeihiSyokeiC.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtKeihiSyokeiC.Location = New System.Drawing.Point(545, 791)
		Me.txtKeihiSyokeiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtKeihiSyokeiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtKeihiSyokeiC.Name = "txtKeihiSyokeiC"
		Me.txtKeihiSyokeiC.ReadOnly = True
		Me.txtKeihiSyokeiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKeihiSyokeiC.Size = New System.Drawing.Size(160, 21)
		Me.txtKeihiSyokeiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKeihiSyokeiC.TabIndex = 102
		Me.txtKeihiSyokeiC.TabStop = False
		Me.txtKeihiSyokeiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtKeihiSyokeiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtKeihiSyokeiC.Value = Nothing
		'
		'JalnorexLine133
		'
		Me.JalnorexLine133.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine133.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine133.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine133.Location = New System.Drawing.Point(543, 789)
		Me.JalnorexLine133.Name = "JalnorexLine133"
		Me.JalnorexLine133.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine133.TabIndex = 1159
		Me.JalnorexLine133.TabStop = False
		'
		'txtKeihiSyokeiB
		'
		Me.txtKeihiSyokeiB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeihiSyokeiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKeihiSyokeiB.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtKeihiSyokeiB.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeihiSyokeiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKeihiSyokeiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKeihiSyokeiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKeihiSyokeiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKeihiSyokeiB.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtKeihiSyokeiB.Location = New System.Drawing.Point(382, 791)
		Me.txtKeihiSyokeiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtKeihiSyokeiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtKeihiSyokeiB.Name = "txtKeihiSyokeiB"
		Me.txtKeihiSyokeiB.ReadOnly = True
		Me.txtKeihiSyokeiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKeihiSyokeiB.Size = New System.Drawing.Size(160, 21)
		Me.txtKeihiSyokeiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKeihiSyokeiB.TabIndex = 101
		Me.txtKeihiSyokeiB.TabStop = False
		Me.txtKeihiSyokeiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtKeihiSyokeiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtKeihiSyokeiB.Value = Nothing
		'
		'JalnorexLine134
		'
		Me.JalnorexLine134.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine134.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine134.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine134.Location = New System.Drawing.Point(380, 789)
		Me.JalnorexLine134.Name = "JalnorexLine134"
		Me.JalnorexLine134.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine134.TabIndex = 1157
		Me.JalnorexLine134.TabStop = False
		'
		'txtKeihiSyokeiA
		'
		Me.txtKeihiSyokeiA.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeihiSyokeiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKeihiSyokeiA.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtKeihiSyokeiA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeihiSyokeiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKeihiSyokeiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKeihiSyokeiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKeihiSyokeiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKeihiSyokeiA.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtKeihiSyokeiA.Location = New System.Drawing.Point(219, 791)
		Me.txtKeihiSyokeiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtKeihiSyokeiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtKeihiSyokeiA.Name = "txtKeihiSyokeiA"
		Me.txtKeihiSyokeiA.ReadOnly = True
		Me.txtKeihiSyokeiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKeihiSyokeiA.Size = New System.Drawing.Size(160, 21)
		Me.txtKeihiSyokeiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKeihiSyokeiA.TabIndex = 100
		Me.txtKeihiSyokeiA.TabStop = False
		Me.txtKeihiSyokeiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtKeihiSyokeiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtKeihiSyokeiA.Value = Nothing
		'
		'JalnorexLine135
		'
		Me.JalnorexLine135.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine135.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine135.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine135.Location = New System.Drawing.Point(217, 789)
		Me.JalnorexLine135.Name = "JalnorexLine135"
		Me.JalnorexLine135.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine135.TabIndex = 1155
		Me.JalnorexLine135.TabStop = False
		'
		'txtZappiC
		'
		Me.txtZappiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtZappiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtZappiC.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtZappiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtZappiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtZappiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtZappiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtZappiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtZappiC.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtZappiC.Location = New System.Drawing.Point(545, 767)
		Me.txtZappiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtZappiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtZappiC.Name = "txtZappiC"
		Me.txtZappiC.ReadOnly = True
		Me.txtZappiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtZappiC.Size = New System.Drawing.Size(160, 21)
		Me.txtZappiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtZappiC.TabIndex = 99
		Me.txtZappiC.TabStop = False
		Me.txtZappiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtZappiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtZappiC.Value = Nothing
		'
		'JalnorexLine127
		'
		Me.JalnorexLine127.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine127.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine127.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine127.Location = New System.Drawing.Point(543, 765)
		Me.JalnorexLine127.Name = "JalnorexLine127"
		Me.JalnorexLine127.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine127.TabIndex = 1153
		Me.JalnorexLine127.TabStop = False
		'
		'txtZappiB
		'
		Me.txtZappiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtZappiB.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtZappiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtZappiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtZappiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtZappiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtZappiB.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtZappiB.Location = New System.Drawing.Point(382, 767)
		Me.txtZappiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtZappiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtZappiB.Name = "txtZappiB"
		Me.txtZappiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtZappiB.Size = New System.Drawing.Size(160, 21)
		Me.txtZappiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtZappiB.TabIndex = 98
		Me.txtZappiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtZappiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtZappiB.Value = Nothing
		'
		'JalnorexLine128
		'
		Me.JalnorexLine128.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine128.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine128.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine128.Location = New System.Drawing.Point(380, 765)
		Me.JalnorexLine128.Name = "JalnorexLine128"
		Me.JalnorexLine128.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine128.TabIndex = 1151
		Me.JalnorexLine128.TabStop = False
		'
		'txtZappiA
		'
		Me.txtZappiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtZappiA.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtZappiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtZappiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtZappiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtZappiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtZappiA.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtZappiA.Location = New System.Drawing.Point(219, 767)
		Me.txtZappiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtZappiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtZappiA.Name = "txtZappiA"
		Me.txtZappiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtZappiA.Size = New System.Drawing.Size(160, 21)
		Me.txtZappiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtZappiA.TabIndex = 97
		Me.txtZappiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtZappiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtZappiA.Value = Nothing
		'
		'JalnorexLine129
		'
		Me.JalnorexLine129.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine129.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine129.Location = New System.Drawing.Point(217, 765)
		Me.JalnorexLine129.Name = "JalnorexLine129"
		Me.JalnorexLine129.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine129.TabIndex = 1149
		Me.JalnorexLine129.TabStop = False
		'
		'txtKamoku3C
		'
		Me.txtKamoku3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKamoku3C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKamoku3C.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtKamoku3C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKamoku3C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKamoku3C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKamoku3C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKamoku3C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKamoku3C.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtKamoku3C.Location = New System.Drawing.Point(545, 743)
		Me.txtKamoku3C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtKamoku3C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtKamoku3C.Name = "txtKamoku3C"
		Me.txtKamoku3C.ReadOnly = True
		Me.txtKamoku3C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKamoku3C.Size = New System.Drawing.Size(160, 21)
		Me.txtKamoku3C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKamoku3C.TabIndex = 96
		Me.txtKamoku3C.TabStop = False
		Me.txtKamoku3C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtKamoku3C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtKamoku3C.Value = Nothing
		'
		'JalnorexLine130
		'
		Me.JalnorexLine130.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine130.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine130.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine130.Location = New System.Drawing.Point(543, 741)
		Me.JalnorexLine130.Name = "JalnorexLine130"
		Me.JalnorexLine130.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine130.TabIndex = 1147
		Me.JalnorexLine130.TabStop = False
		'
		'txtKamoku3B
		'
		Me.txtKamoku3B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKamoku3B.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtKamoku3B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKamoku3B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKamoku3B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKamoku3B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKamoku3B.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtKamoku3B.Location = New System.Drawing.Point(382, 743)
		Me.txtKamoku3B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtKamoku3B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtKamoku3B.Name = "txtKamoku3B"
		Me.txtKamoku3B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKamoku3B.Size = New System.Drawing.Size(160, 21)
		Me.txtKamoku3B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKamoku3B.TabIndex = 95
		Me.txtKamoku3B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtKamoku3B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtKamoku3B.Value = Nothing
		'
		'JalnorexLine131
		'
		Me.JalnorexLine131.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine131.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine131.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine131.Location = New System.Drawing.Point(380, 741)
		Me.JalnorexLine131.Name = "JalnorexLine131"
		Me.JalnorexLine131.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine131.TabIndex = 1145
		Me.JalnorexLine131.TabStop = False
		'
		'txtKamoku3A
		'
		Me.txtKamoku3A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKamoku3A.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtKamoku3A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKamoku3A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKamoku3A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKamoku3A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKamoku3A.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtKamoku3A.Location = New System.Drawing.Point(219, 743)
		Me.txtKamoku3A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtKamoku3A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtKamoku3A.Name = "txtKamoku3A"
		Me.txtKamoku3A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(){"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(){CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKamoku3A.Size = New System.Drawing.Size(160, 21)
		Me.txtKamoku3A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKamoku3A.TabIndex = 94
		Me.txtKamoku3A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtKamoku3A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtKamoku3A.Value = Nothing
		'
		'JalnorexLine132
		'
		Me.JalnorexLine132.BackColor = System.Drawing.Color.LightGray
		Me.JalnorexLine132.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.JalnorexLine132.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.h2underline
		Me.JalnorexLine132.Location = New System.Drawing.Point(217, 741)
		Me.JalnorexLine132.Name = "JalnorexLine132"
		Me.JalnorexLine132.Size = New System.Drawing.Size(164, 25)
		Me.JalnorexLine132.TabIndex = 1143
		Me.JalnorexLine132.TabStop = False
		'
		'txtKamoku2C
		'
		Me.txtKamoku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKamoku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKamoku2C.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
		Me.txtKamoku2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKamoku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKamoku2C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKamoku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKamoku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
		Me.txtKamoku2C.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtKamoku2C.Location = New System.Drawing.Point(545, 719)
		Me.txtKamoku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtKamoku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtKamoku2C.Name = "txtKamoku2C"
		Me.txtKamoku2C.ReadOnly = True
	End Sub
End Class
