Partial Class frmShzV272ShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Dim LabelAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LabelAppearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlLeft1.Controls.Add(Me.lblBango12)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku13No)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft1.Controls.Add(Me.lblKeta)
        Me.pnlLeft1.Controls.Add(Me.lblBango11)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango10)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango9)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9x1)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku4)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku3)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku2)
        Me.pnlLeft1.Controls.Add(Me.lblBango7)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8x1)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku7)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango6)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango5)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5No)
        Me.pnlLeft1.Controls.Add(Me.DeductionAmountLabel)
        Me.pnlLeft1.Controls.Add(Me.lblBango4)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku4No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku4x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango3)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku3No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku3x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku2No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku2x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku1No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku1x1)
        Me.pnlLeft1.Controls.Add(Me.lblShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine4)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine11)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine10)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine8)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine7)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine5)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku21No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku22No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku24No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku25No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine33)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine34)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine35)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine22)
        Me.pnlLeft1.Location = New System.Drawing.Point(8, 467)
        Me.pnlLeft1.Name = "pnlLeft1"
        Me.pnlLeft1.Size = New System.Drawing.Size(415, 766)
        Me.pnlLeft1.TabIndex = 6
        '
        'txtIppanKingaku6
        '
        Me.txtIppanKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIppanKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku6.Location = New System.Drawing.Point(216, 170)
        Me.txtIppanKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku6.Name = "txtIppanKingaku6"
        Me.txtIppanKingaku6.ReadOnly = True
        Me.txtIppanKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku6.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku6.TabIndex = 5
        Me.txtIppanKingaku6.Value = Nothing
        '
        'txtIppanKingaku5
        '
        Me.txtIppanKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIppanKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku5.Location = New System.Drawing.Point(216, 143)
        Me.txtIppanKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku5.Name = "txtIppanKingaku5"
        Me.txtIppanKingaku5.ReadOnly = True
        Me.txtIppanKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku5.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku5.TabIndex = 4
        Me.txtIppanKingaku5.Value = Nothing
        '
        'lblIppanKingaku23x3
        '
        Me.lblIppanKingaku23x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku23x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku23x3.IsEllipse = True
        Me.lblIppanKingaku23x3.Location = New System.Drawing.Point(75, 685)
        Me.lblIppanKingaku23x3.Name = "lblIppanKingaku23x3"
        Me.lblIppanKingaku23x3.Size = New System.Drawing.Size(13, 13)
        Me.lblIppanKingaku23x3.TabIndex = 1322
        Me.lblIppanKingaku23x3.TabStop = False
        Me.lblIppanKingaku23x3.Text = "21"
        Me.lblIppanKingaku23x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIppanKingaku23x2
        '
        LabelAppearance1.TextHAlignAsString = "Center"
        LabelAppearance1.TextVAlignAsString = "Top"
        Me.lblIppanKingaku23x2.Appearance = LabelAppearance1
        Me.lblIppanKingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23x2.JustifyPaddingLeft = 10
        Me.lblIppanKingaku23x2.JustifyPaddingRight = 10
        Me.lblIppanKingaku23x2.Location = New System.Drawing.Point(6, 685)
        Me.lblIppanKingaku23x2.Name = "lblIppanKingaku23x2"
        Me.lblIppanKingaku23x2.Size = New System.Drawing.Size(178, 15)
        Me.lblIppanKingaku23x2.TabIndex = 1356
        Me.lblIppanKingaku23x2.Text = "(　－⑳)"
        '
        'lblIppanKingaku23x1
        '
        LabelAppearance2.TextVAlignAsString = "Bottom"
        Me.lblIppanKingaku23x1.Appearance = LabelAppearance2
        Me.lblIppanKingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23x1.JustifyFull = True
        Me.lblIppanKingaku23x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku23x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku23x1.Location = New System.Drawing.Point(6, 671)
        Me.lblIppanKingaku23x1.Name = "lblIppanKingaku23x1"
        Me.lblIppanKingaku23x1.Size = New System.Drawing.Size(178, 15)
        Me.lblIppanKingaku23x1.TabIndex = 1316
        Me.lblIppanKingaku23x1.Text = "中間納付還付譲渡割額"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine71.Location = New System.Drawing.Point(5, 670)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine71.TabIndex = 1357
        Me.JalnorexLine71.TabStop = False
        '
        'lblIppanKingaku22x3
        '
        Me.lblIppanKingaku22x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku22x3.IsEllipse = True
        Me.lblIppanKingaku22x3.Location = New System.Drawing.Point(101, 655)
        Me.lblIppanKingaku22x3.Name = "lblIppanKingaku22x3"
        Me.lblIppanKingaku22x3.Size = New System.Drawing.Size(13, 13)
        Me.lblIppanKingaku22x3.TabIndex = 1312
        Me.lblIppanKingaku22x3.TabStop = False
        Me.lblIppanKingaku22x3.Text = "21"
        Me.lblIppanKingaku22x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIppanKingaku22x2
        '
        LabelAppearance3.TextHAlignAsString = "Center"
        LabelAppearance3.TextVAlignAsString = "Top"
        Me.lblIppanKingaku22x2.Appearance = LabelAppearance3
        Me.lblIppanKingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22x2.JustifyPaddingLeft = 10
        Me.lblIppanKingaku22x2.JustifyPaddingRight = 10
        Me.lblIppanKingaku22x2.Location = New System.Drawing.Point(6, 655)
        Me.lblIppanKingaku22x2.Name = "lblIppanKingaku22x2"
        Me.lblIppanKingaku22x2.Size = New System.Drawing.Size(178, 15)
        Me.lblIppanKingaku22x2.TabIndex = 1354
        Me.lblIppanKingaku22x2.Text = "(⑳－　)"
        '
        'lblIppanKingaku22x1
        '
        LabelAppearance4.TextVAlignAsString = "Bottom"
        Me.lblIppanKingaku22x1.Appearance = LabelAppearance4
        Me.lblIppanKingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22x1.JustifyFull = True
        Me.lblIppanKingaku22x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku22x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku22x1.Location = New System.Drawing.Point(6, 641)
        Me.lblIppanKingaku22x1.Name = "lblIppanKingaku22x1"
        Me.lblIppanKingaku22x1.Size = New System.Drawing.Size(178, 15)
        Me.lblIppanKingaku22x1.TabIndex = 1307
        Me.lblIppanKingaku22x1.Text = "納付譲渡割額"
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine70.Location = New System.Drawing.Point(5, 640)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine70.TabIndex = 1355
        Me.JalnorexLine70.TabStop = False
        '
        'lblIppanKingaku5x2
        '
        LabelAppearance5.BorderColor = System.Drawing.Color.Black
        LabelAppearance5.TextVAlignAsString = "Top"
        Me.lblIppanKingaku5x2.Appearance = LabelAppearance5
        Me.lblIppanKingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku5x2.JustifyFull = True
        Me.lblIppanKingaku5x2.JustifyPaddingLeft = 5
        Me.lblIppanKingaku5x2.JustifyPaddingRight = 5
        Me.lblIppanKingaku5x2.Location = New System.Drawing.Point(28, 153)
        Me.lblIppanKingaku5x2.Name = "lblIppanKingaku5x2"
        Me.lblIppanKingaku5x2.Size = New System.Drawing.Size(156, 15)
        Me.lblIppanKingaku5x2.TabIndex = 1352
        Me.lblIppanKingaku5x2.Text = "に係る税額"
        '
        'lblIppanKingaku5x1
        '
        LabelAppearance6.BorderColor = System.Drawing.Color.Black
        LabelAppearance6.TextVAlignAsString = "Bottom"
        Me.lblIppanKingaku5x1.Appearance = LabelAppearance6
        Me.lblIppanKingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku5x1.JustifyFull = True
        Me.lblIppanKingaku5x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku5x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku5x1.Location = New System.Drawing.Point(28, 139)
        Me.lblIppanKingaku5x1.Name = "lblIppanKingaku5x1"
        Me.lblIppanKingaku5x1.Size = New System.Drawing.Size(156, 15)
        Me.lblIppanKingaku5x1.TabIndex = 1197
        Me.lblIppanKingaku5x1.Text = "返還等対価"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine69.Location = New System.Drawing.Point(27, 138)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(158, 31)
        Me.JalnorexLine69.TabIndex = 1353
        Me.JalnorexLine69.TabStop = False
        '
        'lblIppanKingaku25x2
        '
        Me.lblIppanKingaku25x2.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku25x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku25x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku25x2.IsEllipse = True
        Me.lblIppanKingaku25x2.Location = New System.Drawing.Point(190, 739)
        Me.lblIppanKingaku25x2.Name = "lblIppanKingaku25x2"
        Me.lblIppanKingaku25x2.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku25x2.TabIndex = 1335
        Me.lblIppanKingaku25x2.TabStop = False
        Me.lblIppanKingaku25x2.Text = "25"
        Me.lblIppanKingaku25x2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIppanKingaku18
        '
        Me.txtIppanKingaku18.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIppanKingaku18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku18.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku18.Location = New System.Drawing.Point(216, 533)
        Me.txtIppanKingaku18.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku18.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku18.Name = "txtIppanKingaku18"
        Me.txtIppanKingaku18.ReadOnly = True
        Me.txtIppanKingaku18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku18.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku18.TabIndex = 17
        Me.txtIppanKingaku18.Value = Nothing
        '
        'txtIppanKingaku17
        '
        Me.txtIppanKingaku17.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIppanKingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku17.Location = New System.Drawing.Point(216, 503)
        Me.txtIppanKingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku17.Name = "txtIppanKingaku17"
        Me.txtIppanKingaku17.ReadOnly = True
        Me.txtIppanKingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku17.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku17.TabIndex = 16
        Me.txtIppanKingaku17.Value = Nothing
        '
        'txtIppanKingaku14
        '
        Me.txtIppanKingaku14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku14.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIppanKingaku14.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku14.Location = New System.Drawing.Point(216, 392)
        Me.txtIppanKingaku14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku14.Name = "txtIppanKingaku14"
        Me.txtIppanKingaku14.ReadOnly = True
        Me.txtIppanKingaku14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku14.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku14.TabIndex = 13
        Me.txtIppanKingaku14.TabStop = False
        Me.txtIppanKingaku14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtIppanKingaku14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtIppanKingaku14.Value = Nothing
        '
        'txtIppanKingaku23
        '
        Me.txtIppanKingaku23.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIppanKingaku23.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku23.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku23.Location = New System.Drawing.Point(216, 675)
        Me.txtIppanKingaku23.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku23.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku23.Name = "txtIppanKingaku23"
        Me.txtIppanKingaku23.ReadOnly = True
        Me.txtIppanKingaku23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku23.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku23.TabIndex = 22
        Me.txtIppanKingaku23.TabStop = False
        Me.txtIppanKingaku23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtIppanKingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtIppanKingaku23.Value = Nothing
        '
        'txtIppanKingaku20
        '
        Me.txtIppanKingaku20.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIppanKingaku20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku20.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku20.Location = New System.Drawing.Point(216, 592)
        Me.txtIppanKingaku20.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku20.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku20.Name = "txtIppanKingaku20"
        Me.txtIppanKingaku20.ReadOnly = True
        Me.txtIppanKingaku20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku20.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku20.TabIndex = 19
        Me.txtIppanKingaku20.TabStop = False
        Me.txtIppanKingaku20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtIppanKingaku20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtIppanKingaku20.Value = Nothing
        '
        'txtIppanKingaku22
        '
        Me.txtIppanKingaku22.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIppanKingaku22.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku22.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku22.Location = New System.Drawing.Point(216, 645)
        Me.txtIppanKingaku22.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku22.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku22.Name = "txtIppanKingaku22"
        Me.txtIppanKingaku22.ReadOnly = True
        Me.txtIppanKingaku22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.ToggleSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku22.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku22.TabIndex = 21
        Me.txtIppanKingaku22.TabStop = False
        Me.txtIppanKingaku22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtIppanKingaku22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtIppanKingaku22.Value = Nothing
        '
        'txtIppanKingaku25
        '
        Me.txtIppanKingaku25.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku25.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIppanKingaku25.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku25.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku25.Location = New System.Drawing.Point(216, 735)
        Me.txtIppanKingaku25.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku25.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku25.Name = "txtIppanKingaku25"
        Me.txtIppanKingaku25.ReadOnly = True
    End Sub

End Class
