Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTsusinhiA
        '
        Me.txtTsusinhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtTsusinhiA.Size = New System.Drawing.Size(160, 21)
        Me.txtTsusinhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTsusinhiA.TabIndex = 14
        Me.txtTsusinhiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTsusinhiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTsusinhiA.Value = Nothing
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine71.Location = New System.Drawing.Point(217, 277)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine71.TabIndex = 1041
        Me.JalnorexLine71.TabStop = False
        '
        'txtRyohiKotsuhiC
        '
        Me.txtRyohiKotsuhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRyohiKotsuhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRyohiKotsuhiC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRyohiKotsuhiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRyohiKotsuhiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRyohiKotsuhiC.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRyohiKotsuhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRyohiKotsuhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRyohiKotsuhiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtRyohiKotsuhiC.Location = New System.Drawing.Point(545, 255)
        Me.txtRyohiKotsuhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtRyohiKotsuhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtRyohiKotsuhiC.Name = "txtRyohiKotsuhiC"
        Me.txtRyohiKotsuhiC.ReadOnly = True
        Me.txtRyohiKotsuhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtRyohiKotsuhiC.Size = New System.Drawing.Size(160, 21)
        Me.txtRyohiKotsuhiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRyohiKotsuhiC.TabIndex = 1040
        Me.txtRyohiKotsuhiC.TabStop = False
        Me.txtRyohiKotsuhiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRyohiKotsuhiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRyohiKotsuhiC.Value = Nothing
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine66.Location = New System.Drawing.Point(543, 253)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine66.TabIndex = 1039
        Me.JalnorexLine66.TabStop = False
        '
        'txtRyohiKotsuhiB
        '
        Me.txtRyohiKotsuhiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRyohiKotsuhiB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRyohiKotsuhiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRyohiKotsuhiB.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRyohiKotsuhiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRyohiKotsuhiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRyohiKotsuhiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtRyohiKotsuhiB.Location = New System.Drawing.Point(382, 255)
        Me.txtRyohiKotsuhiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtRyohiKotsuhiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtRyohiKotsuhiB.Name = "txtRyohiKotsuhiB"
        Me.txtRyohiKotsuhiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtRyohiKotsuhiB.Size = New System.Drawing.Size(160, 21)
        Me.txtRyohiKotsuhiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRyohiKotsuhiB.TabIndex = 13
        Me.txtRyohiKotsuhiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRyohiKotsuhiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRyohiKotsuhiB.Value = Nothing
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine67.Location = New System.Drawing.Point(380, 253)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine67.TabIndex = 1037
        Me.JalnorexLine67.TabStop = False
        '
        'txtRyohiKotsuhiA
        '
        Me.txtRyohiKotsuhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRyohiKotsuhiA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRyohiKotsuhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRyohiKotsuhiA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRyohiKotsuhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRyohiKotsuhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRyohiKotsuhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtRyohiKotsuhiA.Location = New System.Drawing.Point(219, 255)
        Me.txtRyohiKotsuhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtRyohiKotsuhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtRyohiKotsuhiA.Name = "txtRyohiKotsuhiA"
        Me.txtRyohiKotsuhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtRyohiKotsuhiA.Size = New System.Drawing.Size(160, 21)
        Me.txtRyohiKotsuhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRyohiKotsuhiA.TabIndex = 12
        Me.txtRyohiKotsuhiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRyohiKotsuhiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRyohiKotsuhiA.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine68.Location = New System.Drawing.Point(217, 253)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine68.TabIndex = 1035
        Me.JalnorexLine68.TabStop = False
        '
        'txtSuidoKonetsuhiC
        '
        Me.txtSuidoKonetsuhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSuidoKonetsuhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuidoKonetsuhiC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtSuidoKonetsuhiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSuidoKonetsuhiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSuidoKonetsuhiC.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSuidoKonetsuhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuidoKonetsuhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSuidoKonetsuhiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSuidoKonetsuhiC.Location = New System.Drawing.Point(545, 231)
        Me.txtSuidoKonetsuhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSuidoKonetsuhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSuidoKonetsuhiC.Name = "txtSuidoKonetsuhiC"
        Me.txtSuidoKonetsuhiC.ReadOnly = True
        Me.txtSuidoKonetsuhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtSuidoKonetsuhiC.Size = New System.Drawing.Size(160, 21)
        Me.txtSuidoKonetsuhiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSuidoKonetsuhiC.TabIndex = 1034
        Me.txtSuidoKonetsuhiC.TabStop = False
        Me.txtSuidoKonetsuhiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSuidoKonetsuhiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSuidoKonetsuhiC.Value = Nothing
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine65.Location = New System.Drawing.Point(543, 229)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine65.TabIndex = 1033
        Me.JalnorexLine65.TabStop = False
        '
        'txtSuidoKonetsuhiA
        '
        Me.txtSuidoKonetsuhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuidoKonetsuhiA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtSuidoKonetsuhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSuidoKonetsuhiA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSuidoKonetsuhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuidoKonetsuhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSuidoKonetsuhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSuidoKonetsuhiA.Location = New System.Drawing.Point(219, 231)
        Me.txtSuidoKonetsuhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSuidoKonetsuhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSuidoKonetsuhiA.Name = "txtSuidoKonetsuhiA"
        Me.txtSuidoKonetsuhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtSuidoKonetsuhiA.Size = New System.Drawing.Size(160, 21)
        Me.txtSuidoKonetsuhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSuidoKonetsuhiA.TabIndex = 11
        Me.txtSuidoKonetsuhiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSuidoKonetsuhiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSuidoKonetsuhiA.Value = Nothing
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine63.Location = New System.Drawing.Point(217, 229)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine63.TabIndex = 1029
        Me.JalnorexLine63.TabStop = False
        '
        'txtNidukuriUntinC
        '
        Me.txtNidukuriUntinC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNidukuriUntinC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNidukuriUntinC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNidukuriUntinC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNidukuriUntinC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriUntinC.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriUntinC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNidukuriUntinC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriUntinC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNidukuriUntinC.Location = New System.Drawing.Point(545, 207)
        Me.txtNidukuriUntinC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNidukuriUntinC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNidukuriUntinC.Name = "txtNidukuriUntinC"
        Me.txtNidukuriUntinC.ReadOnly = True
        Me.txtNidukuriUntinC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtNidukuriUntinC.Size = New System.Drawing.Size(160, 21)
        Me.txtNidukuriUntinC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriUntinC.TabIndex = 1028
        Me.txtNidukuriUntinC.TabStop = False
        Me.txtNidukuriUntinC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNidukuriUntinC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNidukuriUntinC.Value = Nothing
        '
        'txtNidukuriUntinB
        '
        Me.txtNidukuriUntinB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNidukuriUntinB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNidukuriUntinB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriUntinB.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriUntinB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNidukuriUntinB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriUntinB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNidukuriUntinB.Location = New System.Drawing.Point(382, 207)
        Me.txtNidukuriUntinB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNidukuriUntinB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNidukuriUntinB.Name = "txtNidukuriUntinB"
        Me.txtNidukuriUntinB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtNidukuriUntinB.Size = New System.Drawing.Size(160, 21)
        Me.txtNidukuriUntinB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriUntinB.TabIndex = 10
        Me.txtNidukuriUntinB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNidukuriUntinB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNidukuriUntinB.Value = Nothing
        '
        'txtNidukuriUntinA
        '
        Me.txtNidukuriUntinA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNidukuriUntinA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNidukuriUntinA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriUntinA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriUntinA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNidukuriUntinA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNidukuriUntinA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNidukuriUntinA.Location = New System.Drawing.Point(219, 207)
        Me.txtNidukuriUntinA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNidukuriUntinA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNidukuriUntinA.Name = "txtNidukuriUntinA"
        Me.txtNidukuriUntinA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtNidukuriUntinA.Size = New System.Drawing.Size(160, 21)
        Me.txtNidukuriUntinA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNidukuriUntinA.TabIndex = 9
        Me.txtNidukuriUntinA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNidukuriUntinA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNidukuriUntinA.Value = Nothing
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine60.Location = New System.Drawing.Point(543, 205)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine60.TabIndex = 1025
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine61.Location = New System.Drawing.Point(380, 205)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine61.TabIndex = 1024
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine62.Location = New System.Drawing.Point(217, 205)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine62.TabIndex = 1023
        Me.JalnorexLine62.TabStop = False
        '
        'txtSozeikokaC
        '
        Me.txtSozeikokaC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSozeikokaC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeikokaC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtSozeikokaC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSozeikokaC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaC.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeikokaC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSozeikokaC.Location = New System.Drawing.Point(545, 183)
        Me.txtSozeikokaC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSozeikokaC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSozeikokaC.Name = "txtSozeikokaC"
        Me.txtSozeikokaC.ReadOnly = True
        Me.txtSozeikokaC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtSozeikokaC.Size = New System.Drawing.Size(160, 21)
        Me.txtSozeikokaC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaC.TabIndex = 1022
        Me.txtSozeikokaC.TabStop = False
        Me.txtSozeikokaC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSozeikokaC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSozeikokaC.Value = Nothing
        '
        'txtSozeikokaB
        '
        Me.txtSozeikokaB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeikokaB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtSozeikokaB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaB.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeikokaB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSozeikokaB.Location = New System.Drawing.Point(382, 183)
        Me.txtSozeikokaB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSozeikokaB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSozeikokaB.Name = "txtSozeikokaB"
        Me.txtSozeikokaB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtSozeikokaB.Size = New System.Drawing.Size(160, 21)
        Me.txtSozeikokaB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaB.TabIndex = 8
        Me.txtSozeikokaB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSozeikokaB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSozeikokaB.Value = Nothing
        '
        'txtSozeikokaA
        '
        Me.txtSozeikokaA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeikokaA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtSozeikokaA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaA.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeikokaA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSozeikokaA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSozeikokaA.Location = New System.Drawing.Point(219, 183)
        Me.txtSozeikokaA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSozeikokaA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSozeikokaA.Name = "txtSozeikokaA"
        Me.txtSozeikokaA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(1024, GrapeCity.Win.Input.KeyActions) _
                            Or CType(0, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(1, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions), CType((CType(0, GrapeCity.Win.Input.KeyActions) _
                            Or CType(2, GrapeCity.Win.Input.KeyActions)), GrapeCity.Win.Input.KeyActions)})
        Me.txtSozeikokaA.Size = New System.Drawing.Size(160, 21)
        Me.txtSozeikokaA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSozeikokaA.TabIndex = 7
        Me.txtSozeikokaA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSozeikokaA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSozeikokaA.Value = Nothing
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine59.Location = New System.Drawing.Point(543, 181)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine59.TabIndex = 1019
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine58.Location = New System.Drawing.Point(380, 181)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine58.TabIndex = 1018
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.ALL
        Me.JalnorexLine57.Location = New System.Drawing.Point(217, 181)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine57.TabIndex = 1017
        Me.JalnorexLine57.TabStop = False
        '
        'lblKeihiTotal
        '
        appearance67.BorderColor = System.Drawing.Color.Black
        appearance67.TextHAlignAsString = "Center"
        appearance67.TextVAlignAsString = "Middle"
        Me.lblKeihiTotal.Appearance = appearance67
    End Sub

#End Region

End Class
