Partial Public Class frmShzKanpuMeisaiHojin
    Inherits frmShzTreePageBase

#Region "Windows フォーム デザイナで生成されたコード"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance1 As Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance

        appearance1 = New Infragistics.Win.Appearance
        appearance2 = New Infragistics.Win.Appearance
        appearance3 = New Infragistics.Win.Appearance
        appearance4 = New Infragistics.Win.Appearance
        appearance5 = New Infragistics.Win.Appearance
        appearance6 = New Infragistics.Win.Appearance
        appearance7 = New Infragistics.Win.Appearance
        appearance8 = New Infragistics.Win.Appearance
        appearance9 = New Infragistics.Win.Appearance
        appearance10 = New Infragistics.Win.Appearance
        'lblHidarinouchi2
        Me.lblHidarinouchi2.Size = New System.Drawing.Size(116, 16)
        Me.lblHidarinouchi2.TabIndex = 1640
        Me.lblHidarinouchi2.Text = "のうち課税仕入"
        'lblShisanShutokukagaku
        Me.lblShisanShutokukagaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShisanShutokukagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanShutokukagaku.JustifyFull = True
        Me.lblShisanShutokukagaku.Location = New System.Drawing.Point(295, 312)
        Me.lblShisanShutokukagaku.Name = "lblShisanShutokukagaku"
        Me.lblShisanShutokukagaku.Size = New System.Drawing.Size(136, 16)
        Me.lblShisanShutokukagaku.TabIndex = 1639
        Me.lblShisanShutokukagaku.Text = "資産の取得価額"
        'lblMaruRo4
        Me.lblMaruRo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruRo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruRo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruRo4.IsEllipse = True
        Me.lblMaruRo4.Location = New System.Drawing.Point(694, 302)
        Me.lblMaruRo4.Name = "lblMaruRo4"
        Me.lblMaruRo4.Size = New System.Drawing.Size(20, 20)
        Me.lblMaruRo4.TabIndex = 1637
        Me.lblMaruRo4.TabStop = False
        Me.lblMaruRo4.Text = "ロ"
        Me.lblMaruRo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblMaruI6
        Me.lblMaruI6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI6.IsEllipse = True
        Me.lblMaruI6.Location = New System.Drawing.Point(653, 302)
        Me.lblMaruI6.Name = "lblMaruI6"
        Me.lblMaruI6.Size = New System.Drawing.Size(20, 20)
        Me.lblMaruI6.TabIndex = 1636
        Me.lblMaruI6.TabStop = False
        Me.lblMaruI6.Text = "イ"
        Me.lblMaruI6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'BracketLabel2
        Me.BracketLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BracketLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BracketLabel2.Location = New System.Drawing.Point(644, 306)
        Me.BracketLabel2.Name = "BracketLabel2"
        Me.BracketLabel2.Size = New System.Drawing.Size(86, 16)
        Me.BracketLabel2.TabIndex = 1635
        Me.BracketLabel2.Text = "(　　　－　　　)"
        'lblMaruRo3
        Me.lblMaruRo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruRo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruRo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruRo3.IsEllipse = True
        Me.lblMaruRo3.Location = New System.Drawing.Point(456, 304)
        Me.lblMaruRo3.Name = "lblMaruRo3"
        Me.lblMaruRo3.Size = New System.Drawing.Size(20, 20)
        Me.lblMaruRo3.TabIndex = 1634
        Me.lblMaruRo3.TabStop = False
        Me.lblMaruRo3.Text = "ロ"
        Me.lblMaruRo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblKazeiShiire2
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Bottom"
        Me.lblKazeiShiire2.Appearance = appearance1
        Me.lblKazeiShiire2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiire2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiire2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiire2.Location = New System.Drawing.Point(641, 300)
        Me.lblKazeiShiire2.Name = "lblKazeiShiire2"
        Me.lblKazeiShiire2.Size = New System.Drawing.Size(189, 40)
        Me.lblKazeiShiire2.TabIndex = 1631
        'lblRoran2
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Bottom"
        Me.lblRoran2.Appearance = appearance2
        Me.lblRoran2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRoran2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRoran2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRoran2.Location = New System.Drawing.Point(453, 300)
        Me.lblRoran2.Name = "lblRoran2"
        Me.lblRoran2.Size = New System.Drawing.Size(189, 40)
        Me.lblRoran2.TabIndex = 1630
        'lblIran2
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblIran2.Appearance = appearance3
        Me.lblIran2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIran2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIran2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIran2.Location = New System.Drawing.Point(265, 300)
        Me.lblIran2.Name = "lblIran2"
        Me.lblIran2.Size = New System.Drawing.Size(189, 40)
        Me.lblIran2.TabIndex = 1629
        'CategoryLabel2
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.CategoryLabel2.Appearance = appearance4
        Me.CategoryLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CategoryLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.CategoryLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CategoryLabel2.JustifyFull = True
        Me.CategoryLabel2.JustifyPaddingLeft = 80
        Me.CategoryLabel2.JustifyPaddingRight = 80
        Me.CategoryLabel2.Location = New System.Drawing.Point(8, 300)
        Me.CategoryLabel2.Name = "CategoryLabel2"
        Me.CategoryLabel2.Size = New System.Drawing.Size(258, 40)
        Me.CategoryLabel2.TabIndex = 1628
        Me.CategoryLabel2.Text = "区分"
        'lblKojoTaishogaiKingaku1
        Me.lblKojoTaishogaiKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishogaiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishogaiKingaku1.JustifyFull = True
        Me.lblKojoTaishogaiKingaku1.Location = New System.Drawing.Point(488, 85)
        Me.lblKojoTaishogaiKingaku1.Name = "lblKojoTaishogaiKingaku1"
        Me.lblKojoTaishogaiKingaku1.Size = New System.Drawing.Size(139, 16)
        Me.lblKojoTaishogaiKingaku1.TabIndex = 1625
        Me.lblKojoTaishogaiKingaku1.Text = "れにならないもの"
        'lblHidarinouchi1
        Me.lblHidarinouchi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHidarinouchi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHidarinouchi1.JustifyFull = True
        Me.lblHidarinouchi1.Location = New System.Drawing.Point(510, 68)
        Me.lblHidarinouchi1.Name = "lblHidarinouchi1"
        Me.lblHidarinouchi1.Size = New System.Drawing.Size(116, 16)
        Me.lblHidarinouchi1.TabIndex = 1624
        Me.lblHidarinouchi1.Text = "のうち課税仕入"
        'lblKessangaku
        Me.lblKessangaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessangaku.JustifyFull = True
        Me.lblKessangaku.Location = New System.Drawing.Point(314, 73)
        Me.lblKessangaku.Name = "lblKessangaku"
        Me.lblKessangaku.Size = New System.Drawing.Size(96, 22)
        Me.lblKessangaku.TabIndex = 1623
        Me.lblKessangaku.Text = "決算額"
        'lblMaruRo2
        Me.lblMaruRo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruRo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruRo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruRo2.IsEllipse = True
        Me.lblMaruRo2.Location = New System.Drawing.Point(694, 65)
        Me.lblMaruRo2.Name = "lblMaruRo2"
        Me.lblMaruRo2.Size = New System.Drawing.Size(19, 19)
        Me.lblMaruRo2.TabIndex = 1621
        Me.lblMaruRo2.TabStop = False
        Me.lblMaruRo2.Text = "ロ"
        Me.lblMaruRo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblMaruI3
        Me.lblMaruI3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI3.IsEllipse = True
        Me.lblMaruI3.Location = New System.Drawing.Point(653, 65)
        Me.lblMaruI3.Name = "lblMaruI3"
        Me.lblMaruI3.Size = New System.Drawing.Size(19, 19)
        Me.lblMaruI3.TabIndex = 1620
        Me.lblMaruI3.TabStop = False
        Me.lblMaruI3.Text = "イ"
        Me.lblMaruI3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'BracketLabel1
        Me.BracketLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.BracketLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BracketLabel1.Location = New System.Drawing.Point(644, 68)
        Me.BracketLabel1.Name = "BracketLabel1"
        Me.BracketLabel1.Size = New System.Drawing.Size(86, 16)
        Me.BracketLabel1.TabIndex = 1619
        Me.BracketLabel1.Text = "(　　　－　　　)"
        'lblMaruRo1
        Me.lblMaruRo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruRo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruRo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruRo1.IsEllipse = True
        Me.lblMaruRo1.Location = New System.Drawing.Point(456, 66)
        Me.lblMaruRo1.Name = "lblMaruRo1"
        Me.lblMaruRo1.Size = New System.Drawing.Size(19, 19)
        Me.lblMaruRo1.TabIndex = 1618
        Me.lblMaruRo1.TabStop = False
        Me.lblMaruRo1.Text = "ロ"
        Me.lblMaruRo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtKazeiShiiredaka4
        Me.txtKazeiShiiredaka4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka4.ClearAction = GrapeCity.Win.Input.ClearAction.ReadValue
        Me.txtKazeiShiiredaka4.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiiredaka4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka4.Location = New System.Drawing.Point(653, 226)
        Me.txtKazeiShiiredaka4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka4.Name = "txtKazeiShiiredaka4"
        Me.txtKazeiShiiredaka4.ReadOnly = True
        Me.txtKazeiShiiredaka4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiiredaka4.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka4.TabIndex = 11
        Me.txtKazeiShiiredaka4.TabStop = False
        Me.txtKazeiShiiredaka4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka4.Value = Nothing
        'txtKazeiShiiredaka3
        Me.txtKazeiShiiredaka3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka3.ClearAction = GrapeCity.Win.Input.ClearAction.ReadValue
        Me.txtKazeiShiiredaka3.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiiredaka3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka3.Location = New System.Drawing.Point(653, 187)
        Me.txtKazeiShiiredaka3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka3.Name = "txtKazeiShiiredaka3"
        Me.txtKazeiShiiredaka3.ReadOnly = True
        Me.txtKazeiShiiredaka3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiiredaka3.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka3.TabIndex = 8
        Me.txtKazeiShiiredaka3.TabStop = False
        Me.txtKazeiShiiredaka3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka3.Value = Nothing
        'txtKazeiShiireIgai3
        Me.txtKazeiShiireIgai3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai3.ClearAction = GrapeCity.Win.Input.ClearAction.ReadValue
        Me.txtKazeiShiireIgai3.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiireIgai3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireIgai3.Location = New System.Drawing.Point(465, 187)
        Me.txtKazeiShiireIgai3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai3.Name = "txtKazeiShiireIgai3"
        Me.txtKazeiShiireIgai3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireIgai3.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai3.TabIndex = 6
        Me.txtKazeiShiireIgai3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiireIgai3.Value = Nothing
        'txtKessangaku3
        Me.txtKessangaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ReadValue
        Me.txtKessangaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKessangaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKessangaku3.Location = New System.Drawing.Point(277, 187)
        Me.txtKessangaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku3.Name = "txtKessangaku3"
        Me.txtKessangaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKessangaku3.Size = New System.Drawing.Size(165, 25)
        Me.txtKessangaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku3.TabIndex = 5
        Me.txtKessangaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessangaku3.Value = Nothing
        'txtKazeiShiiredaka2
        Me.txtKazeiShiiredaka2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka2.ClearAction = GrapeCity.Win.Input.ClearAction.ReadValue
        Me.txtKazeiShiiredaka2.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiiredaka2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka2.Location = New System.Drawing.Point(653, 149)
        Me.txtKazeiShiiredaka2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka2.Name = "txtKazeiShiiredaka2"
        Me.txtKazeiShiiredaka2.ReadOnly = True
        Me.txtKazeiShiiredaka2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiiredaka2.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka2.TabIndex = 5
        Me.txtKazeiShiiredaka2.TabStop = False
        Me.txtKazeiShiiredaka2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka2.Value = Nothing
        'txtKazeiShiiredaka1
        Me.txtKazeiShiiredaka1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiiredaka1.ClearAction = GrapeCity.Win.Input.ClearAction.ReadValue
        Me.txtKazeiShiiredaka1.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKazeiShiiredaka1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiiredaka1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiiredaka1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiiredaka1.Location = New System.Drawing.Point(653, 109)
        Me.txtKazeiShiiredaka1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiiredaka1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiiredaka1.Name = "txtKazeiShiiredaka1"
        Me.txtKazeiShiiredaka1.ReadOnly = True
        Me.txtKazeiShiiredaka1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiiredaka1.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiiredaka1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiiredaka1.TabIndex = 2
        Me.txtKazeiShiiredaka1.TabStop = False
        Me.txtKazeiShiiredaka1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiShiiredaka1.Value = Nothing
        'lblKazeiShiire1
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblKazeiShiire1.Appearance = appearance5
        Me.lblKazeiShiire1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiire1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShiire1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiire1.Location = New System.Drawing.Point(641, 62)
        Me.lblKazeiShiire1.Name = "lblKazeiShiire1"
        Me.lblKazeiShiire1.Size = New System.Drawing.Size(189, 40)
        Me.lblKazeiShiire1.TabIndex = 1616
        'lblRoran1
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Bottom"
        Me.lblRoran1.Appearance = appearance6
        Me.lblRoran1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRoran1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRoran1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRoran1.Location = New System.Drawing.Point(453, 62)
        Me.lblRoran1.Name = "lblRoran1"
        Me.lblRoran1.Size = New System.Drawing.Size(189, 40)
        Me.lblRoran1.TabIndex = 1615
        'lblIran1
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblIran1.Appearance = appearance7
        Me.lblIran1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIran1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIran1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIran1.Location = New System.Drawing.Point(265, 62)
        Me.lblIran1.Name = "lblIran1"
        Me.lblIran1.Size = New System.Drawing.Size(189, 40)
        Me.lblIran1.TabIndex = 1614
        'lblShokei
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblShokei.Appearance = appearance8
        Me.lblShokei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShokei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokei.JustifyFull = True
        Me.lblShokei.JustifyPaddingLeft = 50
        Me.lblShokei.JustifyPaddingRight = 50
        Me.lblShokei.Location = New System.Drawing.Point(39, 257)
        Me.lblShokei.Name = "lblShokei"
        Me.lblShokei.Size = New System.Drawing.Size(196, 40)
        Me.lblShokei.TabIndex = 1610
        Me.lblShokei.Text = "小計"
        'JalnorexLine20
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(641, 218)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine20.TabIndex = 1609
        Me.JalnorexLine20.TabStop = False
        'JalnorexLine17
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine17.Location = New System.Drawing.Point(641, 179)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine17.TabIndex = 1606
        Me.JalnorexLine17.TabStop = False
        'JalnorexLine16
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(453, 179)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine16.TabIndex = 1605
        Me.JalnorexLine16.TabStop = False
        'JalnorexLine15
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine15.Location = New System.Drawing.Point(265, 179)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine15.TabIndex = 1604
        Me.JalnorexLine15.TabStop = False
        'JalnorexLine14
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine14.Location = New System.Drawing.Point(641, 140)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine14.TabIndex = 1603
        Me.JalnorexLine14.TabStop = False
        'JalnorexLine13
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(453, 140)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine13.TabIndex = 1602
        Me.JalnorexLine13.TabStop = False
        'JalnorexLine12
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine12.Location = New System.Drawing.Point(265, 140)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine12.TabIndex = 1601
        Me.JalnorexLine12.TabStop = False
        'JalnorexLine11
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine11.Location = New System.Drawing.Point(641, 101)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine11.TabIndex = 1600
        Me.JalnorexLine11.TabStop = False
        'JalnorexLine10
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(453, 101)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine10.TabIndex = 1599
        Me.JalnorexLine10.TabStop = False
        'JalnorexLine9
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomVerticalLine
        Me.JalnorexLine9.Location = New System.Drawing.Point(265, 101)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine9.TabIndex = 1598
        Me.JalnorexLine9.TabStop = False
        'NumberLabel4
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.NumberLabel4.Appearance = appearance9
        Me.NumberLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.NumberLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel4.Location = New System.Drawing.Point(234, 218)
        Me.NumberLabel4.Name = "NumberLabel4"
        Me.NumberLabel4.Size = New System.Drawing.Size(32, 40)
        Me.NumberLabel4.TabIndex = 1591
        Me.NumberLabel4.Text = "④"
        'NumberLabel3
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.NumberLabel3.Appearance = appearance10
    End Sub

#End Region

End Class
