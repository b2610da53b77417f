Partial Class frmShzVR051ShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim saa As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sab As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sac As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sad As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sae As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim saf As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sag As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sah As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sai As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim saj As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sak As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sal As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sam As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim san As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sao As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sap As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim saq As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sar As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sas As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sat As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sau As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtIppanKingaku1
        '
        Me.txtIppanKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtIppanKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku1.Location = New System.Drawing.Point(216, 44)
        Me.txtIppanKingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku1.Name = "txtIppanKingaku1"
        Me.txtIppanKingaku1.ReadOnly = True
        Me.txtIppanKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku1.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku1.TabIndex = 0
        Me.txtIppanKingaku1.Value = Nothing
        '
        'lblIppanKingaku24No
        '
        Me.lblIppanKingaku24No.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku24No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku24No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku24No.IsEllipse = True
        Me.lblIppanKingaku24No.Location = New System.Drawing.Point(190, 709)
        Me.lblIppanKingaku24No.Name = "lblIppanKingaku24No"
        Me.lblIppanKingaku24No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku24No.TabIndex = 1334
        Me.lblIppanKingaku24No.TabStop = False
        Me.lblIppanKingaku24No.Text = "24"
        Me.lblIppanKingaku24No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIppanKingaku25x1
        '
        saa.BorderColor = System.Drawing.Color.Black
        saa.TextHAlignAsString = "Center"
        saa.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku25x1.Appearance = saa
        Me.lblIppanKingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku25x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku25x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku25x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku25x1.Location = New System.Drawing.Point(79, 730)
        Me.lblIppanKingaku25x1.Name = "lblIppanKingaku25x1"
        Me.lblIppanKingaku25x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku25x1.TabIndex = 1329
        Me.lblIppanKingaku25x1.Text = "差　引　納　付譲　渡　割　額"
        '
        'lblIppanKingaku24x1
        '
        sab.BorderColor = System.Drawing.Color.Black
        sab.TextHAlignAsString = "Center"
        sab.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku24x1.Appearance = sab
        Me.lblIppanKingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku24x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku24x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku24x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku24x1.Location = New System.Drawing.Point(79, 700)
        Me.lblIppanKingaku24x1.Name = "lblIppanKingaku24x1"
        Me.lblIppanKingaku24x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku24x1.TabIndex = 1328
        Me.lblIppanKingaku24x1.Text = "既　　確　　定譲　渡　割　額"
        '
        'lblShuseiShinkoku2
        '
        sac.BorderColor = System.Drawing.Color.Black
        sac.TextHAlignAsString = "Center"
        sac.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkoku2.Appearance = sac
        Me.lblShuseiShinkoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiShinkoku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiShinkoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiShinkoku2.JustifyPaddingLeft = 5
        Me.lblShuseiShinkoku2.JustifyPaddingRight = 5
        Me.lblShuseiShinkoku2.Location = New System.Drawing.Point(5, 700)
        Me.lblShuseiShinkoku2.Name = "lblShuseiShinkoku2"
        Me.lblShuseiShinkoku2.Size = New System.Drawing.Size(75, 61)
        Me.lblShuseiShinkoku2.TabIndex = 1323
        Me.lblShuseiShinkoku2.Text = "この申告書　が修正申告である場合"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.header_half1_3
        Me.JalnorexLine19.Location = New System.Drawing.Point(208, 700)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine19.TabIndex = 1327
        Me.JalnorexLine19.TabStop = False
        '
        'lblIppanKingaku23No
        '
        Me.lblIppanKingaku23No.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku23No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku23No.IsEllipse = True
        Me.lblIppanKingaku23No.Location = New System.Drawing.Point(190, 679)
        Me.lblIppanKingaku23No.Name = "lblIppanKingaku23No"
        Me.lblIppanKingaku23No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku23No.TabIndex = 1320
        Me.lblIppanKingaku23No.TabStop = False
        Me.lblIppanKingaku23No.Text = "23"
        Me.lblIppanKingaku23No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIppanKingaku23No
        '
        Me.txtIppanKingaku23No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku23No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku23No.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.header_half1_3
        Me.txtIppanKingaku23No.Location = New System.Drawing.Point(184, 670)
        Me.txtIppanKingaku23No.Name = "txtIppanKingaku23No"
        Me.txtIppanKingaku23No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku23No.TabIndex = 1321
        Me.txtIppanKingaku23No.TabStop = False
        '
        'lblIppanKingaku22No
        '
        Me.lblIppanKingaku22No.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku22No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku22No.IsEllipse = True
        Me.lblIppanKingaku22No.Location = New System.Drawing.Point(190, 649)
        Me.lblIppanKingaku22No.Name = "lblIppanKingaku22No"
        Me.lblIppanKingaku22No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku22No.TabIndex = 1313
        Me.lblIppanKingaku22No.TabStop = False
        Me.lblIppanKingaku22No.Text = "22"
        Me.lblIppanKingaku22No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIppanKingaku21No
        '
        Me.lblIppanKingaku21No.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku21No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku21No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku21No.IsEllipse = True
        Me.lblIppanKingaku21No.Location = New System.Drawing.Point(190, 622)
        Me.lblIppanKingaku21No.Name = "lblIppanKingaku21No"
        Me.lblIppanKingaku21No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku21No.TabIndex = 1306
        Me.lblIppanKingaku21No.TabStop = False
        Me.lblIppanKingaku21No.Text = "21"
        Me.lblIppanKingaku21No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIppanKingaku21x1
        '
        sad.BorderColor = System.Drawing.Color.Black
        sad.TextHAlignAsString = "Center"
        sad.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku21x1.Appearance = sad
        Me.lblIppanKingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku21x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku21x1.JustifyFull = True
        Me.lblIppanKingaku21x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku21x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku21x1.Location = New System.Drawing.Point(5, 616)
        Me.lblIppanKingaku21x1.Name = "lblIppanKingaku21x1"
        Me.lblIppanKingaku21x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku21x1.TabIndex = 1301
        Me.lblIppanKingaku21x1.Text = "中間納付譲渡割額"
        '
        'lblIppanKingaku20No
        '
        sae.BorderColor = System.Drawing.Color.Black
        sae.TextHAlignAsString = "Center"
        sae.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku20No.Appearance = sae
        Me.lblIppanKingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku20No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku20No.Location = New System.Drawing.Point(184, 587)
        Me.lblIppanKingaku20No.Name = "lblIppanKingaku20No"
        Me.lblIppanKingaku20No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku20No.Size = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku20No.TabIndex = 1297
        Me.lblIppanKingaku20No.Text = "⑳"
        '
        'lblIppanKingaku19No
        '
        saf.BorderColor = System.Drawing.Color.Black
        saf.TextHAlignAsString = "Center"
        saf.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku19No.Appearance = saf
        Me.lblIppanKingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku19No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku19No.Location = New System.Drawing.Point(184, 558)
        Me.lblIppanKingaku19No.Name = "lblIppanKingaku19No"
        Me.lblIppanKingaku19No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku19No.Size = New System.Drawing.Size(25, 30)
        Me.lblIppanKingaku19No.TabIndex = 1293
        Me.lblIppanKingaku19No.Text = "⑲"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.header_half1_3
        Me.JalnorexLine16.Location = New System.Drawing.Point(208, 558)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(201, 30)
        Me.JalnorexLine16.TabIndex = 1296
        Me.JalnorexLine16.TabStop = False
        '
        'lblIppanKingaku20x1
        '
        sag.BorderColor = System.Drawing.Color.Black
        sag.TextHAlignAsString = "Center"
        sag.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku20x1.Appearance = sag
        Me.lblIppanKingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku20x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku20x1.JustifyFull = True
        Me.lblIppanKingaku20x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku20x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku20x1.Location = New System.Drawing.Point(27, 587)
        Me.lblIppanKingaku20x1.Name = "lblIppanKingaku20x1"
        Me.lblIppanKingaku20x1.Size = New System.Drawing.Size(158, 30)
        Me.lblIppanKingaku20x1.TabIndex = 1292
        Me.lblIppanKingaku20x1.Text = "納税額"
        '
        'lblIppanKingaku19x1
        '
        sah.BorderColor = System.Drawing.Color.Black
        sah.TextHAlignAsString = "Center"
        sah.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku19x1.Appearance = sah
        Me.lblIppanKingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku19x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku19x1.JustifyFull = True
        Me.lblIppanKingaku19x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku19x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku19x1.Location = New System.Drawing.Point(27, 558)
        Me.lblIppanKingaku19x1.Name = "lblIppanKingaku19x1"
        Me.lblIppanKingaku19x1.Size = New System.Drawing.Size(158, 30)
        Me.lblIppanKingaku19x1.TabIndex = 1291
        Me.lblIppanKingaku19x1.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        sai.BorderColor = System.Drawing.Color.Black
        sai.TextHAlignAsString = "Center"
        sai.TextVAlignAsString = "Middle"
        Me.lblJotoWarigaku.Appearance = sai
        Me.lblJotoWarigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJotoWarigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.JustifyPaddingLeft = 5
        Me.lblJotoWarigaku.JustifyPaddingRight = 5
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(5, 558)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(23, 59)
        Me.lblJotoWarigaku.TabIndex = 1290
        Me.lblJotoWarigaku.Text = "譲渡割額"
        '
        'lblIppanKingaku18No
        '
        saj.BorderColor = System.Drawing.Color.Black
        saj.TextHAlignAsString = "Center"
        saj.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18No.Appearance = saj
        Me.lblIppanKingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku18No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku18No.Location = New System.Drawing.Point(184, 528)
        Me.lblIppanKingaku18No.Name = "lblIppanKingaku18No"
        Me.lblIppanKingaku18No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku18No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku18No.TabIndex = 1286
        Me.lblIppanKingaku18No.Text = "⑱"
        '
        'lblIppanKingaku17No
        '
        sak.BorderColor = System.Drawing.Color.Black
        sak.TextHAlignAsString = "Center"
        sak.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17No.Appearance = sak
        Me.lblIppanKingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku17No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku17No.Location = New System.Drawing.Point(184, 498)
        Me.lblIppanKingaku17No.Name = "lblIppanKingaku17No"
        Me.lblIppanKingaku17No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku17No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku17No.TabIndex = 1282
        Me.lblIppanKingaku17No.Text = "⑰"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.header_half1_3
        Me.JalnorexLine15.Location = New System.Drawing.Point(208, 498)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False
        '
        'lblIppanKingaku18x1
        '
        sal.BorderColor = System.Drawing.Color.Black
        sal.TextHAlignAsString = "Center"
        sal.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku18x1.Appearance = sal
        Me.lblIppanKingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku18x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku18x1.JustifyFull = True
        Me.lblIppanKingaku18x1.JustifyPaddingLeft = 1
        Me.lblIppanKingaku18x1.JustifyPaddingRight = 1
        Me.lblIppanKingaku18x1.Location = New System.Drawing.Point(79, 528)
        Me.lblIppanKingaku18x1.Name = "lblIppanKingaku18x1"
        Me.lblIppanKingaku18x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku18x1.TabIndex = 1281
        Me.lblIppanKingaku18x1.Text = "差引税額"
        '
        'lblIppanKingaku17x1
        '
        sam.BorderColor = System.Drawing.Color.Black
        sam.TextHAlignAsString = "Center"
        sam.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku17x1.Appearance = sam
        Me.lblIppanKingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku17x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku17x1.JustifyFull = True
        Me.lblIppanKingaku17x1.JustifyPaddingLeft = 1
        Me.lblIppanKingaku17x1.JustifyPaddingRight = 1
        Me.lblIppanKingaku17x1.Location = New System.Drawing.Point(79, 498)
        Me.lblIppanKingaku17x1.Name = "lblIppanKingaku17x1"
        Me.lblIppanKingaku17x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku17x1.TabIndex = 1280
        Me.lblIppanKingaku17x1.Text = "控除不足還付税額"
        '
        'lblChihoShohizeiKazeihyojun
        '
        san.BorderColor = System.Drawing.Color.Black
        san.TextHAlignAsString = "Center"
        san.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKazeihyojun.Appearance = san
        Me.lblChihoShohizeiKazeihyojun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKazeihyojun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKazeihyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingLeft = 5
        Me.lblChihoShohizeiKazeihyojun.JustifyPaddingRight = 5
        Me.lblChihoShohizeiKazeihyojun.Location = New System.Drawing.Point(5, 498)
        Me.lblChihoShohizeiKazeihyojun.Name = "lblChihoShohizeiKazeihyojun"
        Me.lblChihoShohizeiKazeihyojun.Size = New System.Drawing.Size(75, 61)
        Me.lblChihoShohizeiKazeihyojun.TabIndex = 1279
        Me.lblChihoShohizeiKazeihyojun.Text = "地方消費税の課税標準となる消費税　　　額"
        '
        'txtIppanKingaku16
        '
        Me.txtIppanKingaku16.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtIppanKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku16.Location = New System.Drawing.Point(216, 449)
        Me.txtIppanKingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku16.Name = "txtIppanKingaku16"
        Me.txtIppanKingaku16.ReadOnly = True
        Me.txtIppanKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku16.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku16.TabIndex = 15
        Me.txtIppanKingaku16.Value = Nothing
        '
        'lblIppanKingaku16No
        '
        sao.BorderColor = System.Drawing.Color.Black
        sao.TextHAlignAsString = "Center"
        sao.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16No.Appearance = sao
        Me.lblIppanKingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku16No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku16No.Location = New System.Drawing.Point(184, 444)
        Me.lblIppanKingaku16No.Name = "lblIppanKingaku16No"
        Me.lblIppanKingaku16No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku16No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku16No.TabIndex = 1274
        Me.lblIppanKingaku16No.Text = "⑯"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.header_half1_3
        Me.JalnorexLine14.Location = New System.Drawing.Point(208, 444)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine14.TabIndex = 1277
        Me.JalnorexLine14.TabStop = False
        '
        'txtIppanKingaku15
        '
        Me.txtIppanKingaku15.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku15.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtIppanKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku15.Location = New System.Drawing.Point(216, 419)
        Me.txtIppanKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku15.Name = "txtIppanKingaku15"
        Me.txtIppanKingaku15.ReadOnly = True
        Me.txtIppanKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku15.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku15.TabIndex = 14
        Me.txtIppanKingaku15.Value = Nothing
        '
        'lblIppanKingaku15No
        '
        sap.BorderColor = System.Drawing.Color.Black
        sap.TextHAlignAsString = "Center"
        sap.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15No.Appearance = sap
        Me.lblIppanKingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku15No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku15No.Location = New System.Drawing.Point(184, 414)
        Me.lblIppanKingaku15No.Name = "lblIppanKingaku15No"
        Me.lblIppanKingaku15No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku15No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku15No.TabIndex = 1270
        Me.lblIppanKingaku15No.Text = "⑮"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.header_half1_3
        Me.JalnorexLine13.Location = New System.Drawing.Point(208, 414)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(201, 31)
        Me.JalnorexLine13.TabIndex = 1273
        Me.JalnorexLine13.TabStop = False
        '
        'lblIppanKingaku16x1
        '
        saq.BorderColor = System.Drawing.Color.Black
        saq.TextHAlignAsString = "Center"
        saq.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku16x1.Appearance = saq
        Me.lblIppanKingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku16x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku16x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku16x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku16x1.Location = New System.Drawing.Point(79, 444)
        Me.lblIppanKingaku16x1.Name = "lblIppanKingaku16x1"
        Me.lblIppanKingaku16x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku16x1.TabIndex = 1269
        Me.lblIppanKingaku16x1.Text = "資 産 の 譲 渡等 の対価 の額"
        '
        'lblIppanKingaku15x1
        '
        sar.BorderColor = System.Drawing.Color.Black
        sar.TextHAlignAsString = "Center"
        sar.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku15x1.Appearance = sar
        Me.lblIppanKingaku15x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku15x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku15x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku15x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku15x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku15x1.Location = New System.Drawing.Point(79, 414)
        Me.lblIppanKingaku15x1.Name = "lblIppanKingaku15x1"
        Me.lblIppanKingaku15x1.Size = New System.Drawing.Size(106, 31)
        Me.lblIppanKingaku15x1.TabIndex = 1268
        Me.lblIppanKingaku15x1.Text = "課税資産の譲渡等 の対価 の額"
        '
        'lblKazeiuriageWariai1
        '
        sas.BorderColor = System.Drawing.Color.Black
        sas.TextHAlignAsString = "Center"
        sas.TextVAlignAsString = "Middle"
        Me.lblKazeiuriageWariai1.Appearance = sas
        Me.lblKazeiuriageWariai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiuriageWariai1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiuriageWariai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiuriageWariai1.JustifyPaddingLeft = 5
        Me.lblKazeiuriageWariai1.JustifyPaddingRight = 5
        Me.lblKazeiuriageWariai1.Location = New System.Drawing.Point(5, 414)
        Me.lblKazeiuriageWariai1.Name = "lblKazeiuriageWariai1"
        Me.lblKazeiuriageWariai1.Size = New System.Drawing.Size(75, 61)
        Me.lblKazeiuriageWariai1.TabIndex = 1267
        Me.lblKazeiuriageWariai1.Text = "課税売上　割　　合"
        '
        'lblIppanKingaku14No
        '
        sat.BorderColor = System.Drawing.Color.Black
        sat.TextHAlignAsString = "Center"
        sat.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14No.Appearance = sat
        Me.lblIppanKingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku14No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku14No.Location = New System.Drawing.Point(184, 390)
        Me.lblIppanKingaku14No.Name = "lblIppanKingaku14No"
        Me.lblIppanKingaku14No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku14No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku14No.TabIndex = 1263
        Me.lblIppanKingaku14No.Text = "⑭"
        '
        'lblIppanKingaku14x1
        '
        sau.BorderColor = System.Drawing.Color.Black
        sau.TextHAlignAsString = "Center"
        sau.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku14x1.Appearance = sau
        Me.lblIppanKingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku14x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku14x1.JustifyFull = True
        Me.lblIppanKingaku14x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku14x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku14x1.Location = New System.Drawing.Point(79, 390)
        Me.lblIppanKingaku14x1.Name = "lblIppanKingaku14x1"
        Me.lblIppanKingaku14x1.Size = New System.Drawing.Size(106, 25)
        Me.lblIppanKingaku14x1.TabIndex = 1262
        Me.lblIppanKingaku14x1.Text = "差引納付税額"
    End Sub

End Class
