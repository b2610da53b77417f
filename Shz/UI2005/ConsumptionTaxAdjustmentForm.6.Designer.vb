Partial Class frmShz10PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine110.TabIndex = 1798
        Me.JalnorexLine110.TabStop = False
        '
        'lblFhyo5_2Kingaku22NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku22NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku22NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku22NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku22NoMaruKigo.Location = New System.Drawing.Point(339, 53)
        Me.lblFhyo5_2Kingaku22NoMaruKigo.Name = "lblFhyo5_2Kingaku22NoMaruKigo"
        Me.lblFhyo5_2Kingaku22NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku22NoMaruKigo.TabIndex = 1797
        Me.lblFhyo5_2Kingaku22NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku22NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblInput3Sub3x3x2KbnAUnit1
        '
        Me.lblInput3Sub3x3x2KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnAUnit1.Location = New System.Drawing.Point(484, 45)
        Me.lblInput3Sub3x3x2KbnAUnit1.Name = "lblInput3Sub3x3x2KbnAUnit1"
        Me.lblInput3Sub3x3x2KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnAUnit1.TabIndex = 1796
        Me.lblInput3Sub3x3x2KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnBUnit1
        '
        Me.lblInput3Sub3x3x2KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnBUnit1.Location = New System.Drawing.Point(627, 45)
        Me.lblInput3Sub3x3x2KbnBUnit1.Name = "lblInput3Sub3x3x2KbnBUnit1"
        Me.lblInput3Sub3x3x2KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnBUnit1.TabIndex = 1795
        Me.lblInput3Sub3x3x2KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnCUnit1
        '
        Me.lblInput3Sub3x3x2KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnCUnit1.Location = New System.Drawing.Point(770, 45)
        Me.lblInput3Sub3x3x2KbnCUnit1.Name = "lblInput3Sub3x3x2KbnCUnit1"
        Me.lblInput3Sub3x3x2KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnCUnit1.TabIndex = 1794
        Me.lblInput3Sub3x3x2KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnXUnit1
        '
        Me.lblInput3Sub3x3x2KbnXUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnXUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnXUnit1.Location = New System.Drawing.Point(913, 45)
        Me.lblInput3Sub3x3x2KbnXUnit1.Name = "lblInput3Sub3x3x2KbnXUnit1"
        Me.lblInput3Sub3x3x2KbnXUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnXUnit1.TabIndex = 1793
        Me.lblInput3Sub3x3x2KbnXUnit1.Text = "円"
        '
        'lblFhyo5_2Kingaku34NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku34NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku34NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku34NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku34NoMaruKigo.Location = New System.Drawing.Point(339, 545)
        Me.lblFhyo5_2Kingaku34NoMaruKigo.Name = "lblFhyo5_2Kingaku34NoMaruKigo"
        Me.lblFhyo5_2Kingaku34NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku34NoMaruKigo.TabIndex = 789
        Me.lblFhyo5_2Kingaku34NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku34NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku32NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku32NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku32NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku32NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku32NoMaruKigo.Location = New System.Drawing.Point(339, 463)
        Me.lblFhyo5_2Kingaku32NoMaruKigo.Name = "lblFhyo5_2Kingaku32NoMaruKigo"
        Me.lblFhyo5_2Kingaku32NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku32NoMaruKigo.TabIndex = 788
        Me.lblFhyo5_2Kingaku32NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku32NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku31NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku31NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku31NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku31NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku31NoMaruKigo.Location = New System.Drawing.Point(339, 422)
        Me.lblFhyo5_2Kingaku31NoMaruKigo.Name = "lblFhyo5_2Kingaku31NoMaruKigo"
        Me.lblFhyo5_2Kingaku31NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku31NoMaruKigo.TabIndex = 787
        Me.lblFhyo5_2Kingaku31NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku31NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku29NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku29NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku29NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku29NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku29NoMaruKigo.Location = New System.Drawing.Point(339, 340)
        Me.lblFhyo5_2Kingaku29NoMaruKigo.Name = "lblFhyo5_2Kingaku29NoMaruKigo"
        Me.lblFhyo5_2Kingaku29NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku29NoMaruKigo.TabIndex = 786
        Me.lblFhyo5_2Kingaku29NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku29NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku28NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku28NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku28NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku28NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku28NoMaruKigo.Location = New System.Drawing.Point(339, 299)
        Me.lblFhyo5_2Kingaku28NoMaruKigo.Name = "lblFhyo5_2Kingaku28NoMaruKigo"
        Me.lblFhyo5_2Kingaku28NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku28NoMaruKigo.TabIndex = 785
        Me.lblFhyo5_2Kingaku28NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku28NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku27NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku27NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku27NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku27NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku27NoMaruKigo.Location = New System.Drawing.Point(339, 259)
        Me.lblFhyo5_2Kingaku27NoMaruKigo.Name = "lblFhyo5_2Kingaku27NoMaruKigo"
        Me.lblFhyo5_2Kingaku27NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku27NoMaruKigo.TabIndex = 784
        Me.lblFhyo5_2Kingaku27NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku27NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku25NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku25NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku25NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku25NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku25NoMaruKigo.Location = New System.Drawing.Point(339, 176)
        Me.lblFhyo5_2Kingaku25NoMaruKigo.Name = "lblFhyo5_2Kingaku25NoMaruKigo"
        Me.lblFhyo5_2Kingaku25NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku25NoMaruKigo.TabIndex = 783
        Me.lblFhyo5_2Kingaku25NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku25NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku24NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku24NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku24NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku24NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku24NoMaruKigo.Location = New System.Drawing.Point(339, 135)
        Me.lblFhyo5_2Kingaku24NoMaruKigo.Name = "lblFhyo5_2Kingaku24NoMaruKigo"
        Me.lblFhyo5_2Kingaku24NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku24NoMaruKigo.TabIndex = 782
        Me.lblFhyo5_2Kingaku24NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku24NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_2Kingaku23NoMaruKigo
        '
        Me.lblFhyo5_2Kingaku23NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_2Kingaku23NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_2Kingaku23NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_2Kingaku23NoMaruKigo.Location = New System.Drawing.Point(339, 98)
        Me.lblFhyo5_2Kingaku23NoMaruKigo.Name = "lblFhyo5_2Kingaku23NoMaruKigo"
        Me.lblFhyo5_2Kingaku23NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_2Kingaku23NoMaruKigo.TabIndex = 781
        Me.lblFhyo5_2Kingaku23NoMaruKigo.TabStop = False
        Me.lblFhyo5_2Kingaku23NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtFhyo5_2Kingaku34C
        '
        Me.txtFhyo5_2Kingaku34C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku34C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku34C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku34C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku34C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku34C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku34C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku34C.Location = New System.Drawing.Point(645, 542)
        Me.txtFhyo5_2Kingaku34C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku34C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku34C.Name = "txtFhyo5_2Kingaku34C"
        Me.txtFhyo5_2Kingaku34C.ReadOnly = True
        Me.txtFhyo5_2Kingaku34C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku34C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku34C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku34C.TabIndex = 143
        Me.txtFhyo5_2Kingaku34C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku34C.Value = Nothing
        '
        'txtFhyo5_2Kingaku34B
        '
        Me.txtFhyo5_2Kingaku34B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku34B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku34B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku34B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku34B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku34B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku34B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku34B.Location = New System.Drawing.Point(502, 542)
        Me.txtFhyo5_2Kingaku34B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku34B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku34B.Name = "txtFhyo5_2Kingaku34B"
        Me.txtFhyo5_2Kingaku34B.ReadOnly = True
        Me.txtFhyo5_2Kingaku34B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku34B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku34B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku34B.TabIndex = 142
        Me.txtFhyo5_2Kingaku34B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku34B.Value = Nothing
        '
        'txtFhyo5_2Kingaku34A
        '
        Me.txtFhyo5_2Kingaku34A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku34A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku34A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku34A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku34A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku34A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku34A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku34A.Location = New System.Drawing.Point(359, 542)
        Me.txtFhyo5_2Kingaku34A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku34A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku34A.Name = "txtFhyo5_2Kingaku34A"
        Me.txtFhyo5_2Kingaku34A.ReadOnly = True
        Me.txtFhyo5_2Kingaku34A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku34A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku34A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku34A.TabIndex = 141
        Me.txtFhyo5_2Kingaku34A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku34A.Value = Nothing
        '
        'lblFhyo5_2Kingaku34No
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku34No.Appearance = Appearance36
        Me.lblFhyo5_2Kingaku34No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku34No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku34No.Location = New System.Drawing.Point(338, 535)
        Me.lblFhyo5_2Kingaku34No.Name = "lblFhyo5_2Kingaku34No"
        Me.lblFhyo5_2Kingaku34No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku34No.TabIndex = 105
        Me.lblFhyo5_2Kingaku34No.Text = "34"
        '
        'lblFhyo5_2Kingaku34x2
        '
        Me.lblFhyo5_2Kingaku34x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku34x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku34x2.Location = New System.Drawing.Point(15, 557)
        Me.lblFhyo5_2Kingaku34x2.Name = "lblFhyo5_2Kingaku34x2"
        Me.lblFhyo5_2Kingaku34x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku34x2.TabIndex = 101
        Me.lblFhyo5_2Kingaku34x2.Text = "(⑩F+⑪F)/⑥F ≧75%"
        '
        'lblFhyo5_2Kingaku34x4
        '
        Me.lblFhyo5_2Kingaku34x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku34x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku34x4.Location = New System.Drawing.Point(188, 541)
        Me.lblFhyo5_2Kingaku34x4.Name = "lblFhyo5_2Kingaku34x4"
        Me.lblFhyo5_2Kingaku34x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku34x4.TabIndex = 103
        Me.lblFhyo5_2Kingaku34x4.Text = "⑰×60%＋(⑬－⑰)×50%"
        '
        'lblFhyo5_2Kingaku34x5
        '
        Me.lblFhyo5_2Kingaku34x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku34x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku34x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku34x5.Location = New System.Drawing.Point(186, 558)
        Me.lblFhyo5_2Kingaku34x5.Name = "lblFhyo5_2Kingaku34x5"
        Me.lblFhyo5_2Kingaku34x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku34x5.TabIndex = 104
        Me.lblFhyo5_2Kingaku34x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku34x3
        '
        Me.lblFhyo5_2Kingaku34x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku34x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku34x3.Location = New System.Drawing.Point(161, 552)
        Me.lblFhyo5_2Kingaku34x3.Name = "lblFhyo5_2Kingaku34x3"
        Me.lblFhyo5_2Kingaku34x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku34x3.TabIndex = 102
        Me.lblFhyo5_2Kingaku34x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku34x1
        '
        Me.lblFhyo5_2Kingaku34x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku34x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku34x1.Location = New System.Drawing.Point(2, 541)
        Me.lblFhyo5_2Kingaku34x1.Name = "lblFhyo5_2Kingaku34x1"
        Me.lblFhyo5_2Kingaku34x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_2Kingaku34x1.TabIndex = 100
        Me.lblFhyo5_2Kingaku34x1.Text = "第四種事業及び第五種事業"
        '
        'txtFhyo5_2Kingaku34X
        '
        Me.txtFhyo5_2Kingaku34X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku34X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku34X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku34X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku34X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku34X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku34X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku34X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku34X.Location = New System.Drawing.Point(788, 542)
        Me.txtFhyo5_2Kingaku34X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku34X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku34X.Name = "txtFhyo5_2Kingaku34X"
        Me.txtFhyo5_2Kingaku34X.ReadOnly = True
        Me.txtFhyo5_2Kingaku34X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku34X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku34X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku34X.TabIndex = 144
        Me.txtFhyo5_2Kingaku34X.TabStop = False
        Me.txtFhyo5_2Kingaku34X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku34X.Value = Nothing
        '
        'txtFhyo5_2Kingaku32C
        '
        Me.txtFhyo5_2Kingaku32C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku32C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku32C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku32C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku32C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku32C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku32C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku32C.Location = New System.Drawing.Point(645, 460)
        Me.txtFhyo5_2Kingaku32C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku32C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku32C.Name = "txtFhyo5_2Kingaku32C"
        Me.txtFhyo5_2Kingaku32C.ReadOnly = True
        Me.txtFhyo5_2Kingaku32C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku32C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku32C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku32C.TabIndex = 135
        Me.txtFhyo5_2Kingaku32C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku32C.Value = Nothing
        '
        'txtFhyo5_2Kingaku32B
        '
        Me.txtFhyo5_2Kingaku32B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku32B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku32B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku32B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku32B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku32B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku32B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku32B.Location = New System.Drawing.Point(502, 460)
        Me.txtFhyo5_2Kingaku32B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku32B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku32B.Name = "txtFhyo5_2Kingaku32B"
        Me.txtFhyo5_2Kingaku32B.ReadOnly = True
        Me.txtFhyo5_2Kingaku32B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku32B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku32B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku32B.TabIndex = 134
        Me.txtFhyo5_2Kingaku32B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku32B.Value = Nothing
        '
        'txtFhyo5_2Kingaku32A
        '
        Me.txtFhyo5_2Kingaku32A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku32A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku32A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku32A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku32A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku32A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku32A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku32A.Location = New System.Drawing.Point(359, 460)
        Me.txtFhyo5_2Kingaku32A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku32A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku32A.Name = "txtFhyo5_2Kingaku32A"
        Me.txtFhyo5_2Kingaku32A.ReadOnly = True
        Me.txtFhyo5_2Kingaku32A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku32A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku32A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku32A.TabIndex = 133
        Me.txtFhyo5_2Kingaku32A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku32A.Value = Nothing
        '
        'lblFhyo5_2Kingaku32No
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku32No.Appearance = Appearance37
        Me.lblFhyo5_2Kingaku32No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku32No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku32No.Location = New System.Drawing.Point(338, 453)
        Me.lblFhyo5_2Kingaku32No.Name = "lblFhyo5_2Kingaku32No"
        Me.lblFhyo5_2Kingaku32No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_2Kingaku32No.TabIndex = 95
        Me.lblFhyo5_2Kingaku32No.Text = "32"
        '
        'lblFhyo5_2Kingaku32x2
        '
        Me.lblFhyo5_2Kingaku32x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku32x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku32x2.Location = New System.Drawing.Point(15, 475)
        Me.lblFhyo5_2Kingaku32x2.Name = "lblFhyo5_2Kingaku32x2"
        Me.lblFhyo5_2Kingaku32x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku32x2.TabIndex = 91
        Me.lblFhyo5_2Kingaku32x2.Text = "(⑨F+⑪F)/⑥F ≧75%"
        '
        'lblFhyo5_2Kingaku32x4
        '
        Me.lblFhyo5_2Kingaku32x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku32x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku32x4.Location = New System.Drawing.Point(188, 459)
        Me.lblFhyo5_2Kingaku32x4.Name = "lblFhyo5_2Kingaku32x4"
        Me.lblFhyo5_2Kingaku32x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku32x4.TabIndex = 93
        Me.lblFhyo5_2Kingaku32x4.Text = "⑯×70%＋(⑬－⑯)×50%"
        '
        'lblFhyo5_2Kingaku32x5
        '
        Me.lblFhyo5_2Kingaku32x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku32x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku32x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku32x5.Location = New System.Drawing.Point(186, 476)
        Me.lblFhyo5_2Kingaku32x5.Name = "lblFhyo5_2Kingaku32x5"
        Me.lblFhyo5_2Kingaku32x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku32x5.TabIndex = 94
        Me.lblFhyo5_2Kingaku32x5.Text = "　⑬　"
        '
        'lblFhyo5_2Kingaku32x3
        '
        Me.lblFhyo5_2Kingaku32x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku32x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku32x3.Location = New System.Drawing.Point(161, 470)
        Me.lblFhyo5_2Kingaku32x3.Name = "lblFhyo5_2Kingaku32x3"
        Me.lblFhyo5_2Kingaku32x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku32x3.TabIndex = 92
        Me.lblFhyo5_2Kingaku32x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku32x1
        '
        Me.lblFhyo5_2Kingaku32x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku32x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku32x1.Location = New System.Drawing.Point(2, 459)
        Me.lblFhyo5_2Kingaku32x1.Name = "lblFhyo5_2Kingaku32x1"
    End Sub

End Class
