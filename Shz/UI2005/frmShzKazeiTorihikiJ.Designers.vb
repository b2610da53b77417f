Partial Public Class frmShzKazeiTorihikiJ
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    '注意: 以降のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart8()
        '
        'txtSyomohinhiA
        '
        Me.txtSyomohinhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyomohinhiA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtSyomohinhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyomohinhiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSyomohinhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSyomohinhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSyomohinhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSyomohinhiA.Location = New System.Drawing.Point(219, 399)
        Me.txtSyomohinhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSyomohinhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSyomohinhiA.Name = "txtSyomohinhiA"
        Me.txtSyomohinhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSyomohinhiA.Size = New System.Drawing.Size(160, 21)
        Me.txtSyomohinhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSyomohinhiA.TabIndex = 23
        Me.txtSyomohinhiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSyomohinhiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSyomohinhiA.Value = Nothing
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine91.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine91.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine91.Location = New System.Drawing.Point(217, 397)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine91.TabIndex = 1071
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine84.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_TE
        Me.JalnorexLine84.Location = New System.Drawing.Point(544, 352)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine84.TabIndex = 1070
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine85.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine85.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine85.Location = New System.Drawing.Point(543, 349)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine85.TabIndex = 1069
        Me.JalnorexLine85.TabStop = False
        '
        'txtShuzenhiC
        '
        Me.txtShuzenhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuzenhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuzenhiC.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShuzenhiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuzenhiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShuzenhiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShuzenhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuzenhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShuzenhiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShuzenhiC.Location = New System.Drawing.Point(545, 375)
        Me.txtShuzenhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShuzenhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShuzenhiC.Name = "txtShuzenhiC"
        Me.txtShuzenhiC.ReadOnly = True
        Me.txtShuzenhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShuzenhiC.Size = New System.Drawing.Size(160, 21)
        Me.txtShuzenhiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShuzenhiC.TabIndex = 1068
        Me.txtShuzenhiC.TabStop = False
        Me.txtShuzenhiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShuzenhiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShuzenhiC.Value = Nothing
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine86.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine86.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine86.Location = New System.Drawing.Point(543, 373)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine86.TabIndex = 1067
        Me.JalnorexLine86.TabStop = False
        '
        'txtShuzenhiA
        '
        Me.txtShuzenhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuzenhiA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShuzenhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShuzenhiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShuzenhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuzenhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShuzenhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShuzenhiA.Location = New System.Drawing.Point(219, 375)
        Me.txtShuzenhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShuzenhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShuzenhiA.Name = "txtShuzenhiA"
        Me.txtShuzenhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShuzenhiA.Size = New System.Drawing.Size(160, 21)
        Me.txtShuzenhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShuzenhiA.TabIndex = 22
        Me.txtShuzenhiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShuzenhiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShuzenhiA.Value = Nothing
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine87.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine87.Location = New System.Drawing.Point(217, 373)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine87.TabIndex = 1065
        Me.JalnorexLine87.TabStop = False
        '
        'txtKyuryoTinginB
        '
        Me.txtKyuryoTinginB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuryoTinginB.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtKyuryoTinginB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuryoTinginB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKyuryoTinginB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKyuryoTinginB.Location = New System.Drawing.Point(382, 471)
        Me.txtKyuryoTinginB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKyuryoTinginB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKyuryoTinginB.Name = "txtKyuryoTinginB"
        Me.txtKyuryoTinginB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuryoTinginB.Size = New System.Drawing.Size(160, 21)
        Me.txtKyuryoTinginB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuryoTinginB.TabIndex = 29
        Me.txtKyuryoTinginB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKyuryoTinginB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKyuryoTinginB.Value = Nothing
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine82.Location = New System.Drawing.Point(380, 469)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine82.TabIndex = 1061
        Me.JalnorexLine82.TabStop = False
        '
        'txtSongaiHokenryoA
        '
        Me.txtSongaiHokenryoA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSongaiHokenryoA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtSongaiHokenryoA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSongaiHokenryoA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSongaiHokenryoA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSongaiHokenryoA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSongaiHokenryoA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSongaiHokenryoA.Location = New System.Drawing.Point(219, 351)
        Me.txtSongaiHokenryoA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSongaiHokenryoA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSongaiHokenryoA.Name = "txtSongaiHokenryoA"
        Me.txtSongaiHokenryoA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSongaiHokenryoA.Size = New System.Drawing.Size(160, 21)
        Me.txtSongaiHokenryoA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSongaiHokenryoA.TabIndex = 20
        Me.txtSongaiHokenryoA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSongaiHokenryoA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSongaiHokenryoA.Value = Nothing
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine83.Location = New System.Drawing.Point(217, 349)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine83.TabIndex = 1059
        Me.JalnorexLine83.TabStop = False
        '
        'txtSettaiKosaihiC
        '
        Me.txtSettaiKosaihiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSettaiKosaihiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSettaiKosaihiC.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtSettaiKosaihiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSettaiKosaihiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSettaiKosaihiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSettaiKosaihiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSettaiKosaihiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSettaiKosaihiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSettaiKosaihiC.Location = New System.Drawing.Point(545, 327)
        Me.txtSettaiKosaihiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSettaiKosaihiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSettaiKosaihiC.Name = "txtSettaiKosaihiC"
        Me.txtSettaiKosaihiC.ReadOnly = True
        Me.txtSettaiKosaihiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSettaiKosaihiC.Size = New System.Drawing.Size(160, 21)
        Me.txtSettaiKosaihiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSettaiKosaihiC.TabIndex = 1056
        Me.txtSettaiKosaihiC.TabStop = False
        Me.txtSettaiKosaihiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSettaiKosaihiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSettaiKosaihiC.Value = Nothing
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine78.Location = New System.Drawing.Point(543, 325)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine78.TabIndex = 1055
        Me.JalnorexLine78.TabStop = False
        '
        'txtSettaiKosaihiA
        '
        Me.txtSettaiKosaihiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSettaiKosaihiA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtSettaiKosaihiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSettaiKosaihiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSettaiKosaihiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSettaiKosaihiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSettaiKosaihiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSettaiKosaihiA.Location = New System.Drawing.Point(219, 327)
        Me.txtSettaiKosaihiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSettaiKosaihiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSettaiKosaihiA.Name = "txtSettaiKosaihiA"
        Me.txtSettaiKosaihiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSettaiKosaihiA.Size = New System.Drawing.Size(160, 21)
        Me.txtSettaiKosaihiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSettaiKosaihiA.TabIndex = 18
        Me.txtSettaiKosaihiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSettaiKosaihiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSettaiKosaihiA.Value = Nothing
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine79.Location = New System.Drawing.Point(217, 325)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine79.TabIndex = 1053
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_TE
        Me.JalnorexLine74.Location = New System.Drawing.Point(381, 231)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine74.TabIndex = 1052
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine75.Location = New System.Drawing.Point(380, 229)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine75.TabIndex = 1051
        Me.JalnorexLine75.TabStop = False
        '
        'txtKokokuSendenhiC
        '
        Me.txtKokokuSendenhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokokuSendenhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokokuSendenhiC.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtKokokuSendenhiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokokuSendenhiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKokokuSendenhiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKokokuSendenhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokokuSendenhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKokokuSendenhiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKokokuSendenhiC.Location = New System.Drawing.Point(545, 303)
        Me.txtKokokuSendenhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKokokuSendenhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKokokuSendenhiC.Name = "txtKokokuSendenhiC"
        Me.txtKokokuSendenhiC.ReadOnly = True
        Me.txtKokokuSendenhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokokuSendenhiC.Size = New System.Drawing.Size(160, 21)
        Me.txtKokokuSendenhiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKokokuSendenhiC.TabIndex = 1050
        Me.txtKokokuSendenhiC.TabStop = False
        Me.txtKokokuSendenhiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokokuSendenhiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokokuSendenhiC.Value = Nothing
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine73.Location = New System.Drawing.Point(543, 301)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine73.TabIndex = 1049
        Me.JalnorexLine73.TabStop = False
        '
        'txtKokokuSendenhiA
        '
        Me.txtKokokuSendenhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokokuSendenhiA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtKokokuSendenhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKokokuSendenhiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKokokuSendenhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokokuSendenhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKokokuSendenhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKokokuSendenhiA.Location = New System.Drawing.Point(219, 303)
        Me.txtKokokuSendenhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKokokuSendenhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKokokuSendenhiA.Name = "txtKokokuSendenhiA"
        Me.txtKokokuSendenhiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokokuSendenhiA.Size = New System.Drawing.Size(160, 21)
        Me.txtKokokuSendenhiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKokokuSendenhiA.TabIndex = 16
        Me.txtKokokuSendenhiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokokuSendenhiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokokuSendenhiA.Value = Nothing
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine72.Location = New System.Drawing.Point(217, 301)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine72.TabIndex = 1047
        Me.JalnorexLine72.TabStop = False
        '
        'txtTsusinhiC
        '
        Me.txtTsusinhiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTsusinhiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsusinhiC.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtTsusinhiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTsusinhiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTsusinhiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtTsusinhiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsusinhiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTsusinhiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTsusinhiC.Location = New System.Drawing.Point(545, 279)
        Me.txtTsusinhiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTsusinhiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTsusinhiC.Name = "txtTsusinhiC"
        Me.txtTsusinhiC.ReadOnly = True
        Me.txtTsusinhiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsusinhiC.Size = New System.Drawing.Size(160, 21)
        Me.txtTsusinhiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtTsusinhiC.TabIndex = 1046
        Me.txtTsusinhiC.TabStop = False
        Me.txtTsusinhiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTsusinhiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTsusinhiC.Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine69.Location = New System.Drawing.Point(543, 277)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine69.TabIndex = 1045
        Me.JalnorexLine69.TabStop = False
        '
        'txtTsusinhiB
        '
        Me.txtTsusinhiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsusinhiB.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtTsusinhiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTsusinhiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtTsusinhiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsusinhiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTsusinhiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTsusinhiB.Location = New System.Drawing.Point(382, 279)
        Me.txtTsusinhiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTsusinhiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTsusinhiB.Name = "txtTsusinhiB"
        Me.txtTsusinhiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsusinhiB.Size = New System.Drawing.Size(160, 21)
        Me.txtTsusinhiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtTsusinhiB.TabIndex = 15
        Me.txtTsusinhiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTsusinhiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTsusinhiB.Value = Nothing
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Siranuri_SB
        Me.JalnorexLine70.Location = New System.Drawing.Point(380, 277)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine70.TabIndex = 1043
        Me.JalnorexLine70.TabStop = False
        '
        'txtTsusinhiA
        '
        Me.txtTsusinhiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsusinhiA.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtTsusinhiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTsusinhiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Logical, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtTsusinhiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsusinhiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtTsusinhiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTsusinhiA.Location = New System.Drawing.Point(219, 279)
        Me.txtTsusinhiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtTsusinhiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtTsusinhiA.Name = "txtTsusinhiA"
    End Sub

End Class
