Partial Public Class frmShzKazeiTorihikiF
 Inherits frmShzTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

 '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
 'Windows フォーム デザイナを使用して修正できます。  
 'コード エディタを使って修正しないでください。
 <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponentPart3()
   '
   'txtGenkasyokyakuhiB
   '
   Me.txtGenkasyokyakuhiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtGenkasyokyakuhiB.Name = "txtGenkasyokyakuhiB"
   Me.txtGenkasyokyakuhiB.ReadOnly = True
   Me.txtGenkasyokyakuhiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtGenkasyokyakuhiB.Size = New System.Drawing.Size(160, 21)
   Me.txtGenkasyokyakuhiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtGenkasyokyakuhiB.TabIndex = 14
   Me.txtGenkasyokyakuhiB.TabStop = False
   Me.txtGenkasyokyakuhiB.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtGenkasyokyakuhiB.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtGenkasyokyakuhiB.Value = Nothing
   '
   'JalnorexLine102
   '
   Me.JalnorexLine102.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine102.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine102.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine102.Location = New System.Drawing.Point(380, 273)
   Me.JalnorexLine102.Name = "JalnorexLine102"
   Me.JalnorexLine102.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine102.TabIndex = 1221
   Me.JalnorexLine102.TabStop = False
   '
   'txtGenkasyokyakuhiA
   '
   Me.txtGenkasyokyakuhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
   Me.txtGenkasyokyakuhiA.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
   Me.txtGenkasyokyakuhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtGenkasyokyakuhiA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtGenkasyokyakuhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.txtGenkasyokyakuhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtGenkasyokyakuhiA.ImeMode = System.Windows.Forms.ImeMode.Off
   Me.txtGenkasyokyakuhiA.Location = New System.Drawing.Point(219, 283)
   Me.txtGenkasyokyakuhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtGenkasyokyakuhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtGenkasyokyakuhiA.Name = "txtGenkasyokyakuhiA"
   Me.txtGenkasyokyakuhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtGenkasyokyakuhiA.Size = New System.Drawing.Size(160, 21)
   Me.txtGenkasyokyakuhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtGenkasyokyakuhiA.TabIndex = 13
   Me.txtGenkasyokyakuhiA.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtGenkasyokyakuhiA.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtGenkasyokyakuhiA.Value = Nothing
   '
   'JalnorexLine103
   '
   Me.JalnorexLine103.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine103.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine103.Location = New System.Drawing.Point(217, 273)
   Me.JalnorexLine103.Name = "JalnorexLine103"
   Me.JalnorexLine103.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine103.TabIndex = 1220
   Me.JalnorexLine103.TabStop = False
   '
   'txtSongaiHokenryoB
   '
   Me.txtSongaiHokenryoB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
   Me.txtSongaiHokenryoB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
   Me.txtSongaiHokenryoB.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
   Me.txtSongaiHokenryoB.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
   Me.txtSongaiHokenryoB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSongaiHokenryoB.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSongaiHokenryoB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.txtSongaiHokenryoB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSongaiHokenryoB.ImeMode = System.Windows.Forms.ImeMode.Off
   Me.txtSongaiHokenryoB.Location = New System.Drawing.Point(382, 205)
   Me.txtSongaiHokenryoB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtSongaiHokenryoB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtSongaiHokenryoB.Name = "txtSongaiHokenryoB"
   Me.txtSongaiHokenryoB.ReadOnly = True
   Me.txtSongaiHokenryoB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtSongaiHokenryoB.Size = New System.Drawing.Size(160, 21)
   Me.txtSongaiHokenryoB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSongaiHokenryoB.TabIndex = 11
   Me.txtSongaiHokenryoB.TabStop = False
   Me.txtSongaiHokenryoB.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtSongaiHokenryoB.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtSongaiHokenryoB.Value = Nothing
   '
   'JalnorexLine10
   '
   Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine10.Location = New System.Drawing.Point(380, 195)
   Me.JalnorexLine10.Name = "JalnorexLine10"
   Me.JalnorexLine10.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine10.TabIndex = 1217
   Me.JalnorexLine10.TabStop = False
   '
   'JalnorexLine84
   '
   Me.JalnorexLine84.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine84.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
   Me.JalnorexLine84.Location = New System.Drawing.Point(544, 198)
   Me.JalnorexLine84.Name = "JalnorexLine84"
   Me.JalnorexLine84.Size = New System.Drawing.Size(160, 36)
   Me.JalnorexLine84.TabIndex = 1216
   Me.JalnorexLine84.TabStop = False
   '
   'JalnorexLine85
   '
   Me.JalnorexLine85.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine85.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine85.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine85.Location = New System.Drawing.Point(543, 195)
   Me.JalnorexLine85.Name = "JalnorexLine85"
   Me.JalnorexLine85.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine85.TabIndex = 1215
   Me.JalnorexLine85.TabStop = False
   '
   'txtSongaiHokenryoA
   '
   Me.txtSongaiHokenryoA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
   Me.txtSongaiHokenryoA.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
   Me.txtSongaiHokenryoA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSongaiHokenryoA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSongaiHokenryoA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.txtSongaiHokenryoA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSongaiHokenryoA.ImeMode = System.Windows.Forms.ImeMode.Off
   Me.txtSongaiHokenryoA.Location = New System.Drawing.Point(219, 205)
   Me.txtSongaiHokenryoA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtSongaiHokenryoA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtSongaiHokenryoA.Name = "txtSongaiHokenryoA"
   Me.txtSongaiHokenryoA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtSongaiHokenryoA.Size = New System.Drawing.Size(160, 21)
   Me.txtSongaiHokenryoA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSongaiHokenryoA.TabIndex = 10
   Me.txtSongaiHokenryoA.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtSongaiHokenryoA.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtSongaiHokenryoA.Value = Nothing
   '
   'JalnorexLine83
   '
   Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine83.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine83.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine83.Location = New System.Drawing.Point(217, 195)
   Me.JalnorexLine83.Name = "JalnorexLine83"
   Me.JalnorexLine83.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine83.TabIndex = 1214
   Me.JalnorexLine83.TabStop = False
   '
   'JalnorexLine88
   '
   Me.JalnorexLine88.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine88.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
   Me.JalnorexLine88.Location = New System.Drawing.Point(381, 237)
   Me.JalnorexLine88.Name = "JalnorexLine88"
   Me.JalnorexLine88.Size = New System.Drawing.Size(160, 36)
   Me.JalnorexLine88.TabIndex = 1211
   Me.JalnorexLine88.TabStop = False
   '
   'JalnorexLine89
   '
   Me.JalnorexLine89.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine89.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine89.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine89.Location = New System.Drawing.Point(380, 234)
   Me.JalnorexLine89.Name = "JalnorexLine89"
   Me.JalnorexLine89.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine89.TabIndex = 1210
   Me.JalnorexLine89.TabStop = False
   '
   'txtShuzenhiC
   '
   Me.txtShuzenhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
   Me.txtShuzenhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
   Me.txtShuzenhiC.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
   Me.txtShuzenhiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
   Me.txtShuzenhiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtShuzenhiC.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtShuzenhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.txtShuzenhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtShuzenhiC.ImeMode = System.Windows.Forms.ImeMode.Off
   Me.txtShuzenhiC.Location = New System.Drawing.Point(545, 244)
   Me.txtShuzenhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtShuzenhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtShuzenhiC.Name = "txtShuzenhiC"
   Me.txtShuzenhiC.ReadOnly = True
   Me.txtShuzenhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtShuzenhiC.Size = New System.Drawing.Size(160, 21)
   Me.txtShuzenhiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtShuzenhiC.TabIndex = 1209
   Me.txtShuzenhiC.TabStop = False
   Me.txtShuzenhiC.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtShuzenhiC.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtShuzenhiC.Value = Nothing
   '
   'JalnorexLine86
   '
   Me.JalnorexLine86.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine86.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine86.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine86.Location = New System.Drawing.Point(543, 234)
   Me.JalnorexLine86.Name = "JalnorexLine86"
   Me.JalnorexLine86.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine86.TabIndex = 1208
   Me.JalnorexLine86.TabStop = False
   '
   'txtShuzenhiA
   '
   Me.txtShuzenhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
   Me.txtShuzenhiA.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
   Me.txtShuzenhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtShuzenhiA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtShuzenhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.txtShuzenhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtShuzenhiA.ImeMode = System.Windows.Forms.ImeMode.Off
   Me.txtShuzenhiA.Location = New System.Drawing.Point(219, 244)
   Me.txtShuzenhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtShuzenhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtShuzenhiA.Name = "txtShuzenhiA"
   Me.txtShuzenhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtShuzenhiA.Size = New System.Drawing.Size(160, 21)
   Me.txtShuzenhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtShuzenhiA.TabIndex = 12
   Me.txtShuzenhiA.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtShuzenhiA.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtShuzenhiA.Value = Nothing
   '
   'JalnorexLine87
   '
   Me.JalnorexLine87.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine87.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine87.Location = New System.Drawing.Point(217, 234)
   Me.JalnorexLine87.Name = "JalnorexLine87"
   Me.JalnorexLine87.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine87.TabIndex = 1207
   Me.JalnorexLine87.TabStop = False
   '
   'lblYo
   '
   Me.lblYo.AutoSize = True
   Me.lblYo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.lblYo.Location = New System.Drawing.Point(10, 313)
   Me.lblYo.Name = "lblYo"
   Me.lblYo.Size = New System.Drawing.Size(21, 17)
   Me.lblYo.TabIndex = 1205
   Me.lblYo.Text = "要"
   '
   'lblHitsu
   '
   Me.lblHitsu.AutoSize = True
   Me.lblHitsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.lblHitsu.Location = New System.Drawing.Point(10, 233)
   Me.lblHitsu.Name = "lblHitsu"
   Me.lblHitsu.Size = New System.Drawing.Size(21, 17)
   Me.lblHitsu.TabIndex = 1204
   Me.lblHitsu.Text = "必"
   '
   'lblHi
   '
   Me.lblHi.AutoSize = True
   Me.lblHi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.lblHi.Location = New System.Drawing.Point(10, 464)
   Me.lblHi.Name = "lblHi"
   Me.lblHi.Size = New System.Drawing.Size(21, 17)
   Me.lblHi.TabIndex = 1197
   Me.lblHi.Text = "費"
   '
   'lblKei
   '
   Me.lblKei.AutoSize = True
   Me.lblKei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.lblKei.Location = New System.Drawing.Point(10, 384)
   Me.lblKei.Name = "lblKei"
   Me.lblKei.Size = New System.Drawing.Size(21, 17)
   Me.lblKei.TabIndex = 1196
   Me.lblKei.Text = "経"
   '
   'txtSonotakeihiC
   '
   Me.txtSonotakeihiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
   Me.txtSonotakeihiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
   Me.txtSonotakeihiC.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
   Me.txtSonotakeihiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
   Me.txtSonotakeihiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSonotakeihiC.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSonotakeihiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.txtSonotakeihiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSonotakeihiC.ImeMode = System.Windows.Forms.ImeMode.Off
   Me.txtSonotakeihiC.Location = New System.Drawing.Point(545, 478)
   Me.txtSonotakeihiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtSonotakeihiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtSonotakeihiC.Name = "txtSonotakeihiC"
   Me.txtSonotakeihiC.ReadOnly = True
   Me.txtSonotakeihiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtSonotakeihiC.Size = New System.Drawing.Size(160, 21)
   Me.txtSonotakeihiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSonotakeihiC.TabIndex = 1046
   Me.txtSonotakeihiC.TabStop = False
   Me.txtSonotakeihiC.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtSonotakeihiC.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtSonotakeihiC.Value = Nothing
   '
   'JalnorexLine69
   '
   Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine69.Location = New System.Drawing.Point(543, 468)
   Me.JalnorexLine69.Name = "JalnorexLine69"
   Me.JalnorexLine69.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine69.TabIndex = 1045
   Me.JalnorexLine69.TabStop = False
   '
   'txtSonotakeihiB
   '
   Me.txtSonotakeihiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
   Me.txtSonotakeihiB.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
   Me.txtSonotakeihiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSonotakeihiB.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSonotakeihiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.txtSonotakeihiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSonotakeihiB.ImeMode = System.Windows.Forms.ImeMode.Off
   Me.txtSonotakeihiB.Location = New System.Drawing.Point(382, 478)
   Me.txtSonotakeihiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtSonotakeihiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtSonotakeihiB.Name = "txtSonotakeihiB"
   Me.txtSonotakeihiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtSonotakeihiB.Size = New System.Drawing.Size(160, 21)
   Me.txtSonotakeihiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSonotakeihiB.TabIndex = 25
   Me.txtSonotakeihiB.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtSonotakeihiB.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtSonotakeihiB.Value = Nothing
   '
   'JalnorexLine70
   '
   Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine70.Location = New System.Drawing.Point(380, 468)
   Me.JalnorexLine70.Name = "JalnorexLine70"
   Me.JalnorexLine70.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine70.TabIndex = 1043
   Me.JalnorexLine70.TabStop = False
   '
   'txtSonotakeihiA
   '
   Me.txtSonotakeihiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
   Me.txtSonotakeihiA.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
   Me.txtSonotakeihiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSonotakeihiA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSonotakeihiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.txtSonotakeihiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtSonotakeihiA.ImeMode = System.Windows.Forms.ImeMode.Off
   Me.txtSonotakeihiA.Location = New System.Drawing.Point(219, 478)
   Me.txtSonotakeihiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtSonotakeihiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtSonotakeihiA.Name = "txtSonotakeihiA"
   Me.txtSonotakeihiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtSonotakeihiA.Size = New System.Drawing.Size(160, 21)
   Me.txtSonotakeihiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtSonotakeihiA.TabIndex = 24
   Me.txtSonotakeihiA.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtSonotakeihiA.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtSonotakeihiA.Value = Nothing
   '
   'JalnorexLine71
   '
   Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine71.Location = New System.Drawing.Point(217, 468)
   Me.JalnorexLine71.Name = "JalnorexLine71"
   Me.JalnorexLine71.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine71.TabIndex = 1041
   Me.JalnorexLine71.TabStop = False
   '
   'txtKamoku2C
   '
   Me.txtKamoku2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
   Me.txtKamoku2C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
   Me.txtKamoku2C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
   Me.txtKamoku2C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
   Me.txtKamoku2C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtKamoku2C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtKamoku2C.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.txtKamoku2C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
   Me.txtKamoku2C.ImeMode = System.Windows.Forms.ImeMode.Off
   Me.txtKamoku2C.Location = New System.Drawing.Point(545, 439)
   Me.txtKamoku2C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtKamoku2C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtKamoku2C.Name = "txtKamoku2C"
   Me.txtKamoku2C.ReadOnly = True
   Me.txtKamoku2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
   Me.txtKamoku2C.Size = New System.Drawing.Size(160, 21)
   Me.txtKamoku2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
   Me.txtKamoku2C.TabIndex = 1040
   Me.txtKamoku2C.TabStop = False
   Me.txtKamoku2C.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
   Me.txtKamoku2C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
   Me.txtKamoku2C.Value = Nothing
   '
   'JalnorexLine66
   '
   Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
   Me.JalnorexLine66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
   Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.Flat
   Me.JalnorexLine66.Location = New System.Drawing.Point(543, 429)
   Me.JalnorexLine66.Name = "JalnorexLine66"
   Me.JalnorexLine66.Size = New System.Drawing.Size(164, 40)
   Me.JalnorexLine66.TabIndex = 1039
   Me.JalnorexLine66.TabStop = False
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
   Me.txtKamoku2B.Location = New System.Drawing.Point(382, 439)
   Me.txtKamoku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
   Me.txtKamoku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
   Me.txtKamoku2B.Name = "txtKamoku2B"
 End Sub

#End Region

End Class
