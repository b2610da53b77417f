Partial Public Class frmShzShireKojoMeisai
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim lblShotoku_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTorihikisakiSmei1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShutokuKakaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTorihikisakiAddress4
        '
        Me.txtTorihikisakiAddress4.Location = New System.Drawing.Point(591, 911)
        Me.txtTorihikisakiAddress4.MaxLength = 30
        Me.txtTorihikisakiAddress4.MaxRow = 2
        Me.txtTorihikisakiAddress4.Name = "txtTorihikisakiAddress4"
        Me.txtTorihikisakiAddress4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress4.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress4.TabIndex = 42
        Me.txtTorihikisakiAddress4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtTorihikisakiAddress3
        '
        Me.txtTorihikisakiAddress3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtTorihikisakiAddress3.IsScaleChanging = False
        Me.txtTorihikisakiAddress3.Location = New System.Drawing.Point(591, 861)
        Me.txtTorihikisakiAddress3.MaxLength = 30
        Me.txtTorihikisakiAddress3.MaxRow = 2
        Me.txtTorihikisakiAddress3.Name = "txtTorihikisakiAddress3"
        Me.txtTorihikisakiAddress3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress3.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress3.TabIndex = 37
        Me.txtTorihikisakiAddress3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtTorihikisakiAddress2
        '
        Me.txtTorihikisakiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtTorihikisakiAddress2.IsScaleChanging = False
        Me.txtTorihikisakiAddress2.Location = New System.Drawing.Point(591, 812)
        Me.txtTorihikisakiAddress2.MaxLength = 30
        Me.txtTorihikisakiAddress2.MaxRow = 2
        Me.txtTorihikisakiAddress2.Name = "txtTorihikisakiAddress2"
        Me.txtTorihikisakiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress2.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress2.TabIndex = 32
        Me.txtTorihikisakiAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtTorihikisakiSimei4
        '
        Me.txtTorihikisakiSimei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiSimei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiSimei4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtTorihikisakiSimei4.IsScaleChanging = False
        Me.txtTorihikisakiSimei4.Location = New System.Drawing.Point(442, 911)
        Me.txtTorihikisakiSimei4.MaxLength = 20
        Me.txtTorihikisakiSimei4.MaxRow = 2
        Me.txtTorihikisakiSimei4.Name = "txtTorihikisakiSimei4"
        Me.txtTorihikisakiSimei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiSimei4.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiSimei4.TabIndex = 41
        Me.txtTorihikisakiSimei4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtTorihikisakiSimei3
        '
        Me.txtTorihikisakiSimei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiSimei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiSimei3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtTorihikisakiSimei3.IsScaleChanging = False
        Me.txtTorihikisakiSimei3.Location = New System.Drawing.Point(442, 861)
        Me.txtTorihikisakiSimei3.MaxLength = 20
        Me.txtTorihikisakiSimei3.MaxRow = 2
        Me.txtTorihikisakiSimei3.Name = "txtTorihikisakiSimei3"
        Me.txtTorihikisakiSimei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiSimei3.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiSimei3.TabIndex = 36
        Me.txtTorihikisakiSimei3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtTorihikisakiSimei2
        '
        Me.txtTorihikisakiSimei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiSimei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiSimei2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtTorihikisakiSimei2.IsScaleChanging = False
        Me.txtTorihikisakiSimei2.Location = New System.Drawing.Point(442, 812)
        Me.txtTorihikisakiSimei2.MaxLength = 20
        Me.txtTorihikisakiSimei2.MaxRow = 2
        Me.txtTorihikisakiSimei2.Name = "txtTorihikisakiSimei2"
        Me.txtTorihikisakiSimei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiSimei2.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiSimei2.TabIndex = 31
        Me.txtTorihikisakiSimei2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShutokuKakaku4
        '
        Me.txtShutokuKakaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtShutokuKakaku4, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        CType(Me.txtShutokuKakaku4, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtShutokuKakaku4, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKakaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKakaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShutokuKakaku4.Location = New System.Drawing.Point(301, 919)
        CType(Me.txtShutokuKakaku4, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        CType(Me.txtShutokuKakaku4, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShutokuKakaku4.Name = "txtShutokuKakaku4"
        Me.txtShutokuKakaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.PerformEnterKey, GrapeCity.Win.Input.KeyActions.PerformBacktabKey})
        Me.txtShutokuKakaku4.Size = New System.Drawing.Size(136, 25)
        CType(Me.txtShutokuKakaku4, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKakaku4.TabIndex = 40
        CType(Me.txtShutokuKakaku4, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShutokuKakaku3
        '
        Me.txtShutokuKakaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtShutokuKakaku3, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        CType(Me.txtShutokuKakaku3, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtShutokuKakaku3, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKakaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKakaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShutokuKakaku3.Location = New System.Drawing.Point(301, 872)
        CType(Me.txtShutokuKakaku3, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        CType(Me.txtShutokuKakaku3, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShutokuKakaku3.Name = "txtShutokuKakaku3"
        Me.txtShutokuKakaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.PerformEnterKey, GrapeCity.Win.Input.KeyActions.PerformBacktabKey})
        Me.txtShutokuKakaku3.Size = New System.Drawing.Size(136, 25)
        CType(Me.txtShutokuKakaku3, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKakaku3.TabIndex = 35
        CType(Me.txtShutokuKakaku3, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShutokuKakaku2
        '
        Me.txtShutokuKakaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtShutokuKakaku2, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        CType(Me.txtShutokuKakaku2, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtShutokuKakaku2, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKakaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKakaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShutokuKakaku2.Location = New System.Drawing.Point(301, 821)
        CType(Me.txtShutokuKakaku2, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        CType(Me.txtShutokuKakaku2, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShutokuKakaku2.Name = "txtShutokuKakaku2"
        Me.txtShutokuKakaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.PerformEnterKey, GrapeCity.Win.Input.KeyActions.PerformBacktabKey})
        Me.txtShutokuKakaku2.Size = New System.Drawing.Size(136, 25)
        CType(Me.txtShutokuKakaku2, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKakaku2.TabIndex = 30
        CType(Me.txtShutokuKakaku2, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtSisanShurui4
        '
        Me.txtSisanShurui4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSisanShurui4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSisanShurui4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtSisanShurui4.IsScaleChanging = False
        Me.txtSisanShurui4.Location = New System.Drawing.Point(4, 911)
        Me.txtSisanShurui4.MaxLength = 12
        Me.txtSisanShurui4.MaxRow = 2
        Me.txtSisanShurui4.Name = "txtSisanShurui4"
        Me.txtSisanShurui4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSisanShurui4.Size = New System.Drawing.Size(105, 44)
        Me.txtSisanShurui4.TabIndex = 38
        Me.txtSisanShurui4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtSisanShurui3
        '
        Me.txtSisanShurui3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSisanShurui3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSisanShurui3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtSisanShurui3.IsScaleChanging = False
        Me.txtSisanShurui3.Location = New System.Drawing.Point(4, 861)
        Me.txtSisanShurui3.MaxLength = 12
        Me.txtSisanShurui3.MaxRow = 2
        Me.txtSisanShurui3.Name = "txtSisanShurui3"
        Me.txtSisanShurui3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSisanShurui3.Size = New System.Drawing.Size(105, 44)
        Me.txtSisanShurui3.TabIndex = 33
        Me.txtSisanShurui3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtSisanShurui2
        '
        Me.txtSisanShurui2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSisanShurui2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSisanShurui2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtSisanShurui2.IsScaleChanging = False
        Me.txtSisanShurui2.Location = New System.Drawing.Point(4, 812)
        Me.txtSisanShurui2.MaxLength = 12
        Me.txtSisanShurui2.MaxRow = 2
        Me.txtSisanShurui2.Name = "txtSisanShurui2"
        Me.txtSisanShurui2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSisanShurui2.Size = New System.Drawing.Size(105, 44)
        Me.txtSisanShurui2.TabIndex = 28
        Me.txtSisanShurui2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine69.Location = New System.Drawing.Point(588, 907)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(219, 50)
        Me.JalnorexLine69.TabIndex = 220
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine70.Location = New System.Drawing.Point(439, 907)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(150, 50)
        Me.JalnorexLine70.TabIndex = 219
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine71.Location = New System.Drawing.Point(1, 907)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(111, 50)
        Me.JalnorexLine71.TabIndex = 218
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine72.Location = New System.Drawing.Point(298, 907)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(142, 50)
        Me.JalnorexLine72.TabIndex = 217
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine73.Location = New System.Drawing.Point(111, 907)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(188, 50)
        Me.JalnorexLine73.TabIndex = 216
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine59.Location = New System.Drawing.Point(588, 858)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(219, 50)
        Me.JalnorexLine59.TabIndex = 215
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine65.Location = New System.Drawing.Point(439, 858)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(150, 50)
        Me.JalnorexLine65.TabIndex = 214
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine66.Location = New System.Drawing.Point(1, 858)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(111, 50)
        Me.JalnorexLine66.TabIndex = 213
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine67.Location = New System.Drawing.Point(298, 858)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(142, 50)
        Me.JalnorexLine67.TabIndex = 212
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine68.Location = New System.Drawing.Point(111, 858)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(188, 50)
        Me.JalnorexLine68.TabIndex = 211
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine58.Location = New System.Drawing.Point(588, 809)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(219, 50)
        Me.JalnorexLine58.TabIndex = 210
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine8.Location = New System.Drawing.Point(439, 809)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(150, 50)
        Me.JalnorexLine8.TabIndex = 209
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine7.Location = New System.Drawing.Point(1, 809)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(111, 50)
        Me.JalnorexLine7.TabIndex = 208
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine2.Location = New System.Drawing.Point(298, 809)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(142, 50)
        Me.JalnorexLine2.TabIndex = 207
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine6.Location = New System.Drawing.Point(111, 809)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(188, 50)
        Me.JalnorexLine6.TabIndex = 206
        Me.JalnorexLine6.TabStop = False
        '
        'txtTorihikisakiAddress1
        '
        Me.txtTorihikisakiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiAddress1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtTorihikisakiAddress1.IsScaleChanging = False
        Me.txtTorihikisakiAddress1.Location = New System.Drawing.Point(591, 763)
        Me.txtTorihikisakiAddress1.MaxLength = 30
        Me.txtTorihikisakiAddress1.MaxRow = 2
        Me.txtTorihikisakiAddress1.Name = "txtTorihikisakiAddress1"
        Me.txtTorihikisakiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiAddress1.Size = New System.Drawing.Size(213, 44)
        Me.txtTorihikisakiAddress1.TabIndex = 27
        Me.txtTorihikisakiAddress1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtTorihikisakiSimei1
        '
        Me.txtTorihikisakiSimei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorihikisakiSimei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTorihikisakiSimei1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtTorihikisakiSimei1.IsScaleChanging = False
        Me.txtTorihikisakiSimei1.Location = New System.Drawing.Point(442, 763)
        Me.txtTorihikisakiSimei1.MaxLength = 20
        Me.txtTorihikisakiSimei1.MaxRow = 2
        Me.txtTorihikisakiSimei1.Name = "txtTorihikisakiSimei1"
        Me.txtTorihikisakiSimei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTorihikisakiSimei1.Size = New System.Drawing.Size(144, 44)
        Me.txtTorihikisakiSimei1.TabIndex = 26
        Me.txtTorihikisakiSimei1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtSisanShurui1
        '
        Me.txtSisanShurui1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSisanShurui1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSisanShurui1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtSisanShurui1.IsScaleChanging = False
        Me.txtSisanShurui1.Location = New System.Drawing.Point(4, 763)
        Me.txtSisanShurui1.MaxLength = 12
        Me.txtSisanShurui1.MaxRow = 2
        Me.txtSisanShurui1.Name = "txtSisanShurui1"
        Me.txtSisanShurui1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSisanShurui1.Size = New System.Drawing.Size(105, 44)
        Me.txtSisanShurui1.TabIndex = 23
        Me.txtSisanShurui1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShotoku
        '
        CType(Me.txtShotoku, GrapeCity.Win.Input.Edit).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotoku.Location = New System.Drawing.Point(6, 367)
        Me.txtShotoku.MaxLength = 6
        CType(Me.txtShotoku, GrapeCity.Win.Input.Edit).Multiline = True
        Me.txtShotoku.Name = "txtShotoku"
        Me.txtShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PerformEnterKey, GrapeCity.Win.Input.KeyActions.PerformBacktabKey})
        Me.txtShotoku.Size = New System.Drawing.Size(21, 50)
        Me.txtShotoku.TabIndex = 11
        '
        'lblShotoku
        '
        lblShotoku_Appearance.TextHAlignAsString = "Center"
        Me.lblShotoku.Appearance = lblShotoku_Appearance
        Me.lblShotoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku.Location = New System.Drawing.Point(2, 424)
        Me.lblShotoku.Name = "lblShotoku"
        Me.lblShotoku.Size = New System.Drawing.Size(28, 31)
        Me.lblShotoku.TabIndex = 201
        Me.lblShotoku.Text = "所得"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.NormalFrameLine
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 342)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(32, 157)
        Me.JalnorexLine1.TabIndex = 200
        Me.JalnorexLine1.TabStop = False
        '
        'txtShutokuKakaku1
        '
        Me.txtShutokuKakaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtShutokuKakaku1, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        CType(Me.txtShutokuKakaku1, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtShutokuKakaku1, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKakaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKakaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShutokuKakaku1.Location = New System.Drawing.Point(301, 772)
        CType(Me.txtShutokuKakaku1, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        CType(Me.txtShutokuKakaku1, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShutokuKakaku1.Name = "txtShutokuKakaku1"
        Me.txtShutokuKakaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.PerformEnterKey, GrapeCity.Win.Input.KeyActions.PerformBacktabKey})
        Me.txtShutokuKakaku1.Size = New System.Drawing.Size(136, 25)
        CType(Me.txtShutokuKakaku1, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKakaku1.TabIndex = 25
        CType(Me.txtShutokuKakaku1, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblTorihikisakiSmei1
        '
        lblTorihikisakiSmei1_Appearance.TextHAlignAsString = "Center"
        lblTorihikisakiSmei1_Appearance.TextVAlignAsString = "Middle"
        Me.lblTorihikisakiSmei1.Appearance = lblTorihikisakiSmei1_Appearance
        Me.lblTorihikisakiSmei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTorihikisakiSmei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTorihikisakiSmei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorihikisakiSmei1.Location = New System.Drawing.Point(439, 721)
        Me.lblTorihikisakiSmei1.Name = "lblTorihikisakiSmei1"
        Me.lblTorihikisakiSmei1.Size = New System.Drawing.Size(150, 40)
        Me.lblTorihikisakiSmei1.TabIndex = 187
        Me.lblTorihikisakiSmei1.Text = "取引先の　　　　　氏名（名称）"
        '
        'lblShutokuKakaku1
        '
        lblShutokuKakaku1_Appearance.TextHAlignAsString = "Center"
        lblShutokuKakaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblShutokuKakaku1.Appearance = lblShutokuKakaku1_Appearance
        Me.lblShutokuKakaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShutokuKakaku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShutokuKakaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuKakaku1.Location = New System.Drawing.Point(298, 721)
        Me.lblShutokuKakaku1.Name = "lblShutokuKakaku1"
        Me.lblShutokuKakaku1.Size = New System.Drawing.Size(142, 40)
        Me.lblShutokuKakaku1.TabIndex = 186
        Me.lblShutokuKakaku1.Text = "取得価額　　　　　（取引金額）"
        '
        'txtTokushuJijo
        '
        Me.txtTokushuJijo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokushuJijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTokushuJijo.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        Me.txtTokushuJijo.IsScaleChanging = False
        Me.txtTokushuJijo.Location = New System.Drawing.Point(4, 995)
        Me.txtTokushuJijo.MaxLength = 80
        Me.txtTokushuJijo.MaxRow = 4
        Me.txtTokushuJijo.Name = "txtTokushuJijo"
        Me.txtTokushuJijo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtTokushuJijo.Size = New System.Drawing.Size(649, 71)
        Me.txtTokushuJijo.TabIndex = 43
        Me.txtTokushuJijo.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiireKojo12Kazeishiire
        '
        Me.txtShiireKojo12Kazeishiire.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireKojo12Kazeishiire.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtShiireKojo12Kazeishiire, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        CType(Me.txtShiireKojo12Kazeishiire, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        CType(Me.txtShiireKojo12Kazeishiire, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Off, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireKojo12Kazeishiire.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireKojo12Kazeishiire.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShiireKojo12Kazeishiire.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShiireKojo12Kazeishiire.Location = New System.Drawing.Point(635, 508)
        CType(Me.txtShiireKojo12Kazeishiire, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        CType(Me.txtShiireKojo12Kazeishiire, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShiireKojo12Kazeishiire.Name = "txtShiireKojo12Kazeishiire"
        Me.txtShiireKojo12Kazeishiire.ReadOnly = True
        Me.txtShiireKojo12Kazeishiire.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.PerformEnterKey, GrapeCity.Win.Input.KeyActions.PerformBacktabKey})
        Me.txtShiireKojo12Kazeishiire.Size = New System.Drawing.Size(165, 25)
    End Sub

End Class
