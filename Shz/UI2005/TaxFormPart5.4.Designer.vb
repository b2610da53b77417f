Partial Public Class frmShz8PerFuhyo5
    Inherits frmShz8PerTreePageBase

    '''<summary>
    ''' デザイナー サポートに必要なメソッドです。このメソッドの内容を 
    ''' コード エディターで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtFhyo5Sanshutsu30Select
        '
        Me.txtFhyo5Sanshutsu30Select.Location = New System.Drawing.Point(456, 892)
        Me.txtFhyo5Sanshutsu30Select.MaxValue = New Decimal(New Integer() {29, 0, 0, 0})
        Me.txtFhyo5Sanshutsu30Select.MinValue = New Decimal(New Integer() {18, 0, 0, 0})
        Me.txtFhyo5Sanshutsu30Select.Name = "txtFhyo5Sanshutsu30Select"
        Me.txtFhyo5Sanshutsu30Select.ReadOnly = True
        Me.txtFhyo5Sanshutsu30Select.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Sanshutsu30Select.Size = New System.Drawing.Size(50, 20)
        Me.txtFhyo5Sanshutsu30Select.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, 0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu30Select.TabIndex = 36
        Me.txtFhyo5Sanshutsu30Select.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtFhyo5Sanshutsu30Select.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Sanshutsu30Select.Value = Nothing
        '
        'txtFhyo5Kingaku3
        '
        Me.txtFhyo5Kingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Kingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.DataSource
        Me.txtFhyo5Kingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5Kingaku3.DropDown = New GrapeCity.Win.Input.DropDown(0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Kingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5Kingaku3.Location = New System.Drawing.Point(568, 87)
        Me.txtFhyo5Kingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Kingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Kingaku3.Name = "txtFhyo5Kingaku3"
        Me.txtFhyo5Kingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Kingaku3.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Kingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, 0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku3.TabIndex = 2
        Me.txtFhyo5Kingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Kingaku3.Value = Nothing
        '
        'lblKomokuBango18
        '
        appearance8.BorderColor = System.Drawing.Color.Black
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKomokuBango18.Appearance = appearance8
        Me.lblKomokuBango18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango18.Location = New System.Drawing.Point(535, 507)
        Me.lblKomokuBango18.Name = "lblKomokuBango18"
        Me.lblKomokuBango18.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango18.TabIndex = 70
        Me.lblKomokuBango18.Text = "⑱"
        '
        'txtFhyo5Sanshutsu30
        '
        Me.txtFhyo5Sanshutsu30.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu30.ClearAction = GrapeCity.Win.Input.ClearAction.DataSource
        Me.txtFhyo5Sanshutsu30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu30.DropDown = New GrapeCity.Win.Input.DropDown(0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu30.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu30.Location = New System.Drawing.Point(568, 883)
        Me.txtFhyo5Sanshutsu30.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu30.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu30.Name = "txtFhyo5Sanshutsu30"
        Me.txtFhyo5Sanshutsu30.ReadOnly = True
        Me.txtFhyo5Sanshutsu30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Sanshutsu30.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, 0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu30.TabIndex = 37
        Me.txtFhyo5Sanshutsu30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Sanshutsu30.Value = Nothing
        '
        'txtFhyo5Sanshutsu19MinashiKbn
        '
        Me.txtFhyo5Sanshutsu19MinashiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Sanshutsu19MinashiKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Sanshutsu19MinashiKbn.DropDown = New GrapeCity.Win.Input.DropDown(0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu19MinashiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu19MinashiKbn.Location = New System.Drawing.Point(179, 564)
        Me.txtFhyo5Sanshutsu19MinashiKbn.Name = "txtFhyo5Sanshutsu19MinashiKbn"
        Me.txtFhyo5Sanshutsu19MinashiKbn.ReadOnly = True
        Me.txtFhyo5Sanshutsu19MinashiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5Sanshutsu19MinashiKbn.Size = New System.Drawing.Size(41, 20)
        Me.txtFhyo5Sanshutsu19MinashiKbn.TabIndex = 24
        Me.txtFhyo5Sanshutsu19MinashiKbn.TabStop = False
        Me.txtFhyo5Sanshutsu19MinashiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShiireritsu1
        '
        Me.txtShiireritsu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireritsu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiireritsu1.DropDown = New GrapeCity.Win.Input.DropDown(0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShiireritsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiireritsu1.Location = New System.Drawing.Point(150, 174)
        Me.txtShiireritsu1.MaxLength = 4
        Me.txtShiireritsu1.Name = "txtShiireritsu1"
        Me.txtShiireritsu1.ReadOnly = True
        Me.txtShiireritsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiireritsu1.Size = New System.Drawing.Size(41, 20)
        Me.txtShiireritsu1.TabIndex = 4
        Me.txtShiireritsu1.TabStop = False
        Me.txtShiireritsu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKomokuBango26MaruKigo
        '
        Me.lblKomokuBango26MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango26MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango26MaruKigo.IsEllipse = True
        Me.lblKomokuBango26MaruKigo.Location = New System.Drawing.Point(540, 767)
        Me.lblKomokuBango26MaruKigo.Name = "lblKomokuBango26MaruKigo"
        Me.lblKomokuBango26MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango26MaruKigo.TabIndex = 675
        Me.lblKomokuBango26MaruKigo.TabStop = False
        Me.lblKomokuBango26MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango25MaruKigo
        '
        Me.lblKomokuBango25MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango25MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango25MaruKigo.IsEllipse = True
        Me.lblKomokuBango25MaruKigo.Location = New System.Drawing.Point(540, 738)
        Me.lblKomokuBango25MaruKigo.Name = "lblKomokuBango25MaruKigo"
        Me.lblKomokuBango25MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango25MaruKigo.TabIndex = 674
        Me.lblKomokuBango25MaruKigo.TabStop = False
        Me.lblKomokuBango25MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango22MaruKigo
        '
        Me.lblKomokuBango22MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango22MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango22MaruKigo.IsEllipse = True
        Me.lblKomokuBango22MaruKigo.Location = New System.Drawing.Point(540, 651)
        Me.lblKomokuBango22MaruKigo.Name = "lblKomokuBango22MaruKigo"
        Me.lblKomokuBango22MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango22MaruKigo.TabIndex = 671
        Me.lblKomokuBango22MaruKigo.TabStop = False
        Me.lblKomokuBango22MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblJigyoshaCase17
        '
        Me.lblJigyoshaCase17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase17.Location = New System.Drawing.Point(4, 764)
        Me.lblJigyoshaCase17.Name = "lblJigyoshaCase17"
        Me.lblJigyoshaCase17.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase17.TabIndex = 736
        Me.lblJigyoshaCase17.Text = "合"
        '
        'lblJigyoshaCase16
        '
        Me.lblJigyoshaCase16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase16.Location = New System.Drawing.Point(4, 738)
        Me.lblJigyoshaCase16.Name = "lblJigyoshaCase16"
        Me.lblJigyoshaCase16.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase16.TabIndex = 735
        Me.lblJigyoshaCase16.Text = "場"
        '
        'lblJigyoshaCase15
        '
        Me.lblJigyoshaCase15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase15.Location = New System.Drawing.Point(4, 712)
        Me.lblJigyoshaCase15.Name = "lblJigyoshaCase15"
        Me.lblJigyoshaCase15.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase15.TabIndex = 734
        Me.lblJigyoshaCase15.Text = "の"
        '
        'lblJigyoshaCase14
        '
        Me.lblJigyoshaCase14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase14.Location = New System.Drawing.Point(4, 682)
        Me.lblJigyoshaCase14.Name = "lblJigyoshaCase14"
        Me.lblJigyoshaCase14.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase14.TabIndex = 733
        Me.lblJigyoshaCase14.Text = "者"
        '
        'lblJigyoshaCase13
        '
        Me.lblJigyoshaCase13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase13.Location = New System.Drawing.Point(4, 653)
        Me.lblJigyoshaCase13.Name = "lblJigyoshaCase13"
        Me.lblJigyoshaCase13.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase13.TabIndex = 732
        Me.lblJigyoshaCase13.Text = "業"
        '
        'lblJigyoshaCase12
        '
        Me.lblJigyoshaCase12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase12.Location = New System.Drawing.Point(4, 622)
        Me.lblJigyoshaCase12.Name = "lblJigyoshaCase12"
        Me.lblJigyoshaCase12.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase12.TabIndex = 731
        Me.lblJigyoshaCase12.Text = "事"
        '
        'lblJigyoshaCase11
        '
        Me.lblJigyoshaCase11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase11.Location = New System.Drawing.Point(4, 592)
        Me.lblJigyoshaCase11.Name = "lblJigyoshaCase11"
        Me.lblJigyoshaCase11.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase11.TabIndex = 730
        Me.lblJigyoshaCase11.Text = "む"
        '
        'lblJigyoshaCase10
        '
        Me.lblJigyoshaCase10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase10.Location = New System.Drawing.Point(4, 563)
        Me.lblJigyoshaCase10.Name = "lblJigyoshaCase10"
        Me.lblJigyoshaCase10.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase10.TabIndex = 729
        Me.lblJigyoshaCase10.Text = "営"
        '
        'lblJigyoshaCase9
        '
        Me.lblJigyoshaCase9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase9.Location = New System.Drawing.Point(4, 538)
        Me.lblJigyoshaCase9.Name = "lblJigyoshaCase9"
        Me.lblJigyoshaCase9.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase9.TabIndex = 728
        Me.lblJigyoshaCase9.Text = "を"
        '
        'lblJigyoshaCase8
        '
        Me.lblJigyoshaCase8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase8.Location = New System.Drawing.Point(4, 512)
        Me.lblJigyoshaCase8.Name = "lblJigyoshaCase8"
        Me.lblJigyoshaCase8.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase8.TabIndex = 727
        Me.lblJigyoshaCase8.Text = "業"
        '
        'lblJigyoshaCase7
        '
        Me.lblJigyoshaCase7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase7.Location = New System.Drawing.Point(4, 484)
        Me.lblJigyoshaCase7.Name = "lblJigyoshaCase7"
        Me.lblJigyoshaCase7.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase7.TabIndex = 726
        Me.lblJigyoshaCase7.Text = "事"
        '
        'lblJigyoshaCase6
        '
        Me.lblJigyoshaCase6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase6.Location = New System.Drawing.Point(4, 455)
        Me.lblJigyoshaCase6.Name = "lblJigyoshaCase6"
        Me.lblJigyoshaCase6.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase6.TabIndex = 725
        Me.lblJigyoshaCase6.Text = "の"
        '
        'lblJigyoshaCase5
        '
        Me.lblJigyoshaCase5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase5.Location = New System.Drawing.Point(4, 424)
        Me.lblJigyoshaCase5.Name = "lblJigyoshaCase5"
        Me.lblJigyoshaCase5.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase5.TabIndex = 724
        Me.lblJigyoshaCase5.Text = "上"
        '
        'lblJigyoshaCase4
        '
        Me.lblJigyoshaCase4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase4.Location = New System.Drawing.Point(4, 391)
        Me.lblJigyoshaCase4.Name = "lblJigyoshaCase4"
        Me.lblJigyoshaCase4.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase4.TabIndex = 723
        Me.lblJigyoshaCase4.Text = "以"
        '
        'lblJigyoshaCase3
        '
        Me.lblJigyoshaCase3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase3.Location = New System.Drawing.Point(4, 359)
        Me.lblJigyoshaCase3.Name = "lblJigyoshaCase3"
        Me.lblJigyoshaCase3.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase3.TabIndex = 722
        Me.lblJigyoshaCase3.Text = "類"
        '
        'lblJigyoshaCase2
        '
        Me.lblJigyoshaCase2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase2.Location = New System.Drawing.Point(4, 326)
        Me.lblJigyoshaCase2.Name = "lblJigyoshaCase2"
        Me.lblJigyoshaCase2.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase2.TabIndex = 721
        Me.lblJigyoshaCase2.Text = "種"
        '
        'lblJigyoshaCase1
        '
        Me.lblJigyoshaCase1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoshaCase1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshaCase1.Location = New System.Drawing.Point(4, 296)
        Me.lblJigyoshaCase1.Name = "lblJigyoshaCase1"
        Me.lblJigyoshaCase1.Size = New System.Drawing.Size(16, 15)
        Me.lblJigyoshaCase1.TabIndex = 720
        Me.lblJigyoshaCase1.Text = "２"
        '
        'lblTokureiKeisanTekiyo11
        '
        Me.lblTokureiKeisanTekiyo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo11.Location = New System.Drawing.Point(28, 832)
        Me.lblTokureiKeisanTekiyo11.Name = "lblTokureiKeisanTekiyo11"
        Me.lblTokureiKeisanTekiyo11.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo11.TabIndex = 719
        Me.lblTokureiKeisanTekiyo11.Text = "合"
        '
        'lblTokureiKeisanTekiyo10
        '
        Me.lblTokureiKeisanTekiyo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo10.Location = New System.Drawing.Point(28, 808)
        Me.lblTokureiKeisanTekiyo10.Name = "lblTokureiKeisanTekiyo10"
        Me.lblTokureiKeisanTekiyo10.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo10.TabIndex = 718
        Me.lblTokureiKeisanTekiyo10.Text = "場"
        '
        'lblTokureiKeisanTekiyo9
        '
        Me.lblTokureiKeisanTekiyo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo9.Location = New System.Drawing.Point(28, 784)
        Me.lblTokureiKeisanTekiyo9.Name = "lblTokureiKeisanTekiyo9"
        Me.lblTokureiKeisanTekiyo9.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo9.TabIndex = 717
        Me.lblTokureiKeisanTekiyo9.Text = "る"
        '
        'lblTokureiKeisanTekiyo8
        '
        Me.lblTokureiKeisanTekiyo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo8.Location = New System.Drawing.Point(28, 758)
        Me.lblTokureiKeisanTekiyo8.Name = "lblTokureiKeisanTekiyo8"
        Me.lblTokureiKeisanTekiyo8.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo8.TabIndex = 716
        Me.lblTokureiKeisanTekiyo8.Text = "す"
        '
        'lblTokureiKeisanTekiyo7
        '
        Me.lblTokureiKeisanTekiyo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo7.Location = New System.Drawing.Point(28, 732)
        Me.lblTokureiKeisanTekiyo7.Name = "lblTokureiKeisanTekiyo7"
        Me.lblTokureiKeisanTekiyo7.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo7.TabIndex = 715
        Me.lblTokureiKeisanTekiyo7.Text = "用"
        '
        'lblTokureiKeisanTekiyo6
        '
        Me.lblTokureiKeisanTekiyo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo6.Location = New System.Drawing.Point(28, 704)
        Me.lblTokureiKeisanTekiyo6.Name = "lblTokureiKeisanTekiyo6"
        Me.lblTokureiKeisanTekiyo6.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo6.TabIndex = 714
        Me.lblTokureiKeisanTekiyo6.Text = "適"
        '
        'lblTokureiKeisanTekiyo5
        '
        Me.lblTokureiKeisanTekiyo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo5.Location = New System.Drawing.Point(28, 680)
        Me.lblTokureiKeisanTekiyo5.Name = "lblTokureiKeisanTekiyo5"
        Me.lblTokureiKeisanTekiyo5.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo5.TabIndex = 713
        Me.lblTokureiKeisanTekiyo5.Text = "を"
        '
        'lblTokureiKeisanTekiyo4
        '
        Me.lblTokureiKeisanTekiyo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo4.Location = New System.Drawing.Point(28, 652)
        Me.lblTokureiKeisanTekiyo4.Name = "lblTokureiKeisanTekiyo4"
        Me.lblTokureiKeisanTekiyo4.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo4.TabIndex = 712
        Me.lblTokureiKeisanTekiyo4.Text = "算"
        '
        'lblTokureiKeisanTekiyo3
        '
        Me.lblTokureiKeisanTekiyo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo3.Location = New System.Drawing.Point(28, 626)
        Me.lblTokureiKeisanTekiyo3.Name = "lblTokureiKeisanTekiyo3"
        Me.lblTokureiKeisanTekiyo3.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo3.TabIndex = 711
        Me.lblTokureiKeisanTekiyo3.Text = "計"
        '
        'lblTokureiKeisanTekiyo2
        '
        Me.lblTokureiKeisanTekiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo2.Location = New System.Drawing.Point(28, 597)
        Me.lblTokureiKeisanTekiyo2.Name = "lblTokureiKeisanTekiyo2"
        Me.lblTokureiKeisanTekiyo2.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo2.TabIndex = 710
        Me.lblTokureiKeisanTekiyo2.Text = "例"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeB
        Me.JalnorexLine3.Location = New System.Drawing.Point(24, 196)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 272)
        Me.JalnorexLine3.TabIndex = 709
        Me.JalnorexLine3.TabStop = False
        '
        'lblTokureiKeisanTekiyo1
        '
        Me.lblTokureiKeisanTekiyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKeisanTekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKeisanTekiyo1.Location = New System.Drawing.Point(28, 570)
        Me.lblTokureiKeisanTekiyo1.Name = "lblTokureiKeisanTekiyo1"
        Me.lblTokureiKeisanTekiyo1.Size = New System.Drawing.Size(16, 15)
        Me.lblTokureiKeisanTekiyo1.TabIndex = 708
        Me.lblTokureiKeisanTekiyo1.Text = "特"
        '
        'lbl2Shurui75Over1
        '
        Me.lbl2Shurui75Over1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl2Shurui75Over1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2Shurui75Over1.Location = New System.Drawing.Point(51, 642)
        Me.lbl2Shurui75Over1.Name = "lbl2Shurui75Over1"
        Me.lbl2Shurui75Over1.Size = New System.Drawing.Size(21, 171)
        Me.lbl2Shurui75Over1.TabIndex = 707
        Me.lbl2Shurui75Over1.Text = "２種類の事業で75％以上"
        '
        'lblKazeiUriagedakaShohizeiKeisan
        '
        Me.lblKazeiUriagedakaShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriagedakaShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriagedakaShohizeiKeisan.Location = New System.Drawing.Point(27, 226)
        Me.lblKazeiUriagedakaShohizeiKeisan.Name = "lblKazeiUriagedakaShohizeiKeisan"
        Me.lblKazeiUriagedakaShohizeiKeisan.Size = New System.Drawing.Size(16, 224)
        Me.lblKazeiUriagedakaShohizeiKeisan.TabIndex = 534
        Me.lblKazeiUriagedakaShohizeiKeisan.Text = "課税売上高に係る消費税額の計算"
        '
        'txtFhyo5UriageRate11
        '
        Me.txtFhyo5UriageRate11.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate11.ClearAction = GrapeCity.Win.Input.ClearAction.DataSource
        Me.txtFhyo5UriageRate11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate11.DropDown = New GrapeCity.Win.Input.DropDown(0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate11.Location = New System.Drawing.Point(431, 437)
        Me.txtFhyo5UriageRate11.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate11.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate11.Name = "txtFhyo5UriageRate11"
        Me.txtFhyo5UriageRate11.ReadOnly = True
        Me.txtFhyo5UriageRate11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5UriageRate11.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, 0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate11.TabIndex = 21
        Me.txtFhyo5UriageRate11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5UriageRate11.Value = Nothing
        '
        'txtFhyo5UriageRate10
        '
        Me.txtFhyo5UriageRate10.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate10.ClearAction = GrapeCity.Win.Input.ClearAction.DataSource
        Me.txtFhyo5UriageRate10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate10.DropDown = New GrapeCity.Win.Input.DropDown(0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate10.Location = New System.Drawing.Point(431, 398)
        Me.txtFhyo5UriageRate10.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate10.Name = "txtFhyo5UriageRate10"
        Me.txtFhyo5UriageRate10.ReadOnly = True
        Me.txtFhyo5UriageRate10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5UriageRate10.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, 0, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
