Imports Infragistics.Win

Partial Public Class frmShzKazeiTorihikiN
    Inherits frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim RowNumberLabel11_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim RowNumberLabel10_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblHiryohi_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim RowNumberLabel9_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblMototikuhi_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim RowNumberLabel8_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShubyohi_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSozeikoka_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKeihi_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblSiryohi
        '
        Me.lblSiryohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiryohi.JustifyFull = True
        Me.lblSiryohi.Location = New System.Drawing.Point(43, 337)
        Me.lblSiryohi.Name = "lblSiryohi"
        Me.lblSiryohi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiryohi.Size = New System.Drawing.Size(133, 20)
        Me.lblSiryohi.TabIndex = 937
        Me.lblSiryohi.Text = "飼料費"
        '
        'RowNumberLabel11
        '
        RowNumberLabel11_Appearance.BorderColor = System.Drawing.Color.Black
        RowNumberLabel11_Appearance.TextHAlignAsString = "Center"
        RowNumberLabel11_Appearance.TextVAlignAsString = "Middle"
        Me.RowNumberLabel11.Appearance = RowNumberLabel11_Appearance
        Me.RowNumberLabel11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel11.Location = New System.Drawing.Point(184, 309)
        Me.RowNumberLabel11.Name = "lblNo11"
        Me.RowNumberLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel11.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel11.TabIndex = 938
        Me.RowNumberLabel11.Text = "⑪"
        '
        'RowNumberLabel10
        '
        RowNumberLabel10_Appearance.BorderColor = System.Drawing.Color.Black
        RowNumberLabel10_Appearance.TextHAlignAsString = "Center"
        RowNumberLabel10_Appearance.TextVAlignAsString = "Middle"
        Me.RowNumberLabel10.Appearance = RowNumberLabel10_Appearance
        Me.RowNumberLabel10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel10.Location = New System.Drawing.Point(184, 285)
        Me.RowNumberLabel10.Name = "lblNo10"
        Me.RowNumberLabel10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel10.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel10.TabIndex = 942
        Me.RowNumberLabel10.Text = "⑩"
        '
        'lblHiryohi
        '
        lblHiryohi_Appearance.BorderColor = System.Drawing.Color.Black
        lblHiryohi_Appearance.TextHAlignAsString = "Center"
        lblHiryohi_Appearance.TextVAlignAsString = "Middle"
        Me.lblHiryohi.Appearance = lblHiryohi_Appearance
        Me.lblHiryohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHiryohi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiryohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiryohi.JustifyFull = True
        Me.lblHiryohi.Location = New System.Drawing.Point(43, 313)
        Me.lblHiryohi.Name = "lblHiryohi"
        Me.lblHiryohi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHiryohi.Size = New System.Drawing.Size(133, 20)
        Me.lblHiryohi.TabIndex = 941
        Me.lblHiryohi.Text = "肥料費"
        '
        'RowNumberLabel9
        '
        RowNumberLabel9_Appearance.BorderColor = System.Drawing.Color.Black
        RowNumberLabel9_Appearance.TextHAlignAsString = "Center"
        RowNumberLabel9_Appearance.TextVAlignAsString = "Middle"
        Me.RowNumberLabel9.Appearance = RowNumberLabel9_Appearance
        Me.RowNumberLabel9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel9.Location = New System.Drawing.Point(184, 261)
        Me.RowNumberLabel9.Name = "lblNo9"
        Me.RowNumberLabel9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel9.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel9.TabIndex = 940
        Me.RowNumberLabel9.Text = "⑨"
        '
        'lblMototikuhi
        '
        lblMototikuhi_Appearance.BorderColor = System.Drawing.Color.Black
        lblMototikuhi_Appearance.TextHAlignAsString = "Center"
        lblMototikuhi_Appearance.TextVAlignAsString = "Middle"
        Me.lblMototikuhi.Appearance = lblMototikuhi_Appearance
        Me.lblMototikuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMototikuhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMototikuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMototikuhi.JustifyFull = True
        Me.lblMototikuhi.Location = New System.Drawing.Point(43, 289)
        Me.lblMototikuhi.Name = "lblMototikuhi"
        Me.lblMototikuhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMototikuhi.Size = New System.Drawing.Size(133, 20)
        Me.lblMototikuhi.TabIndex = 939
        Me.lblMototikuhi.Text = "素畜費"
        '
        'RowNumberLabel8
        '
        RowNumberLabel8_Appearance.BorderColor = System.Drawing.Color.Black
        RowNumberLabel8_Appearance.TextHAlignAsString = "Center"
        RowNumberLabel8_Appearance.TextVAlignAsString = "Middle"
        Me.RowNumberLabel8.Appearance = RowNumberLabel8_Appearance
        Me.RowNumberLabel8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel8.Location = New System.Drawing.Point(184, 235)
        Me.RowNumberLabel8.Name = "lblNo8"
        Me.RowNumberLabel8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel8.Size = New System.Drawing.Size(34, 27)
        Me.RowNumberLabel8.TabIndex = 938
        Me.RowNumberLabel8.Text = "⑧"
        '
        'lblShubyohi
        '
        lblShubyohi_Appearance.BorderColor = System.Drawing.Color.Black
        lblShubyohi_Appearance.TextHAlignAsString = "Center"
        lblShubyohi_Appearance.TextVAlignAsString = "Middle"
        Me.lblShubyohi.Appearance = lblShubyohi_Appearance
        Me.lblShubyohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShubyohi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShubyohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShubyohi.JustifyFull = True
        Me.lblShubyohi.Location = New System.Drawing.Point(43, 265)
        Me.lblShubyohi.Name = "lblShubyohi"
        Me.lblShubyohi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShubyohi.Size = New System.Drawing.Size(133, 20)
        Me.lblShubyohi.TabIndex = 937
        Me.lblShubyohi.Text = "種苗費"
        '
        'lblSozeikoka
        '
        lblSozeikoka_Appearance.BorderColor = System.Drawing.Color.Black
        lblSozeikoka_Appearance.TextHAlignAsString = "Center"
        lblSozeikoka_Appearance.TextVAlignAsString = "Middle"
        Me.lblSozeikoka.Appearance = lblSozeikoka_Appearance
        Me.lblSozeikoka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSozeikoka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSozeikoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeikoka.JustifyFull = True
        Me.lblSozeikoka.Location = New System.Drawing.Point(43, 241)
        Me.lblSozeikoka.Name = "lblSozeikoka"
        Me.lblSozeikoka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSozeikoka.Size = New System.Drawing.Size(133, 20)
        Me.lblSozeikoka.TabIndex = 923
        Me.lblSozeikoka.Text = "租税公課"
        '
        'lblKeihi
        '
        lblKeihi_Appearance.BorderColor = System.Drawing.Color.Black
        lblKeihi_Appearance.TextHAlignAsString = "Center"
        lblKeihi_Appearance.TextVAlignAsString = "Middle"
        Me.lblKeihi.Appearance = lblKeihi_Appearance
        Me.lblKeihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihi.Location = New System.Drawing.Point(1, 235)
        Me.lblKeihi.Name = "lblKeihi"
        Me.lblKeihi.Size = New System.Drawing.Size(34, 691)
        Me.lblKeihi.TabIndex = 922
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.A_Right
        Me.JalnorexLine38.Location = New System.Drawing.Point(544, 212)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine38.TabIndex = 920
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.A_Right
        Me.JalnorexLine37.Location = New System.Drawing.Point(381, 212)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine37.TabIndex = 919
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.A_Right
        Me.JalnorexLine36.Location = New System.Drawing.Point(544, 188)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine36.TabIndex = 918
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.A_Right
        Me.JalnorexLine35.Location = New System.Drawing.Point(381, 188)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine35.TabIndex = 917
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.A_Right
        Me.JalnorexLine34.Location = New System.Drawing.Point(544, 164)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(163, 23)
        Me.JalnorexLine34.TabIndex = 916
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.A_Right
        Me.JalnorexLine33.Location = New System.Drawing.Point(381, 164)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine33.TabIndex = 915
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.A_Right
        Me.JalnorexLine32.Location = New System.Drawing.Point(381, 116)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(162, 23)
        Me.JalnorexLine32.TabIndex = 914
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.A_Right
        Me.JalnorexLine31.Location = New System.Drawing.Point(218, 116)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(161, 23)
        Me.JalnorexLine31.TabIndex = 913
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.A_Right
        Me.JalnorexLine27.Location = New System.Drawing.Point(381, 44)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(160, 23)
        Me.JalnorexLine27.TabIndex = 895
        Me.JalnorexLine27.TabStop = False
        '
        'txtShunyuTotalA
        '
        Me.txtShunyuTotalA.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuTotalA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuTotalA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShunyuTotalA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuTotalA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuTotalA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuTotalA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuTotalA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuTotalA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShunyuTotalA.Location = New System.Drawing.Point(219, 213)
        Me.txtShunyuTotalA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShunyuTotalA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShunyuTotalA.Name = "txtShunyuTotalA"
        Me.txtShunyuTotalA.ReadOnly = True
        Me.txtShunyuTotalA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterKeyAction_NextControl, GrapeCity.Win.Input.KeyActions.EnterKeyAction_PreviousControl})
        Me.txtShunyuTotalA.Size = New System.Drawing.Size(160, 21)
        Me.txtShunyuTotalA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuTotalA.TabIndex = 25
        Me.txtShunyuTotalA.TabStop = False
        Me.txtShunyuTotalA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShunyuTotalA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuTotalA.Value = Nothing
        '
        'txtNosanTanaKimatsuA
        '
        Me.txtNosanTanaKimatsuA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNosanTanaKimatsuA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNosanTanaKimatsuA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNosanTanaKimatsuA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNosanTanaKimatsuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNosanTanaKimatsuA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNosanTanaKimatsuA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNosanTanaKimatsuA.Location = New System.Drawing.Point(219, 189)
        Me.txtNosanTanaKimatsuA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNosanTanaKimatsuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNosanTanaKimatsuA.Name = "txtNosanTanaKimatsuA"
        Me.txtNosanTanaKimatsuA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterKeyAction_NextControl, GrapeCity.Win.Input.KeyActions.EnterKeyAction_PreviousControl})
        Me.txtNosanTanaKimatsuA.Size = New System.Drawing.Size(160, 21)
        Me.txtNosanTanaKimatsuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNosanTanaKimatsuA.TabIndex = 22
        Me.txtNosanTanaKimatsuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNosanTanaKimatsuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNosanTanaKimatsuA.Value = Nothing
        '
        'txtNosanTanaKishuA
        '
        Me.txtNosanTanaKishuA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNosanTanaKishuA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNosanTanaKishuA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNosanTanaKishuA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNosanTanaKishuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNosanTanaKishuA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNosanTanaKishuA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNosanTanaKishuA.Location = New System.Drawing.Point(219, 165)
        Me.txtNosanTanaKishuA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNosanTanaKishuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNosanTanaKishuA.Name = "txtNosanTanaKishuA"
        Me.txtNosanTanaKishuA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterKeyAction_NextControl, GrapeCity.Win.Input.KeyActions.EnterKeyAction_PreviousControl})
        Me.txtNosanTanaKishuA.Size = New System.Drawing.Size(160, 21)
        Me.txtNosanTanaKishuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNosanTanaKishuA.TabIndex = 19
        Me.txtNosanTanaKishuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNosanTanaKishuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNosanTanaKishuA.Value = Nothing
        '
        'txtShunyuShoKeiC
        '
        Me.txtShunyuShoKeiC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuShoKeiC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuShoKeiC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShunyuShoKeiC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuShoKeiC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuShoKeiC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShoKeiC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuShoKeiC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuShoKeiC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShunyuShoKeiC.Location = New System.Drawing.Point(545, 141)
        Me.txtShunyuShoKeiC.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShunyuShoKeiC.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShunyuShoKeiC.Name = "txtShunyuShoKeiC"
        Me.txtShunyuShoKeiC.ReadOnly = True
        Me.txtShunyuShoKeiC.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterKeyAction_NextControl, GrapeCity.Win.Input.KeyActions.EnterKeyAction_PreviousControl})
        Me.txtShunyuShoKeiC.Size = New System.Drawing.Size(160, 21)
        Me.txtShunyuShoKeiC.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShoKeiC.TabIndex = 18
        Me.txtShunyuShoKeiC.TabStop = False
        Me.txtShunyuShoKeiC.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShunyuShoKeiC.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuShoKeiC.Value = Nothing
        '
        'txtShunyuShoKeiB
        '
        Me.txtShunyuShoKeiB.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuShoKeiB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuShoKeiB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShunyuShoKeiB.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuShoKeiB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuShoKeiB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShoKeiB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuShoKeiB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuShoKeiB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShunyuShoKeiB.Location = New System.Drawing.Point(382, 141)
        Me.txtShunyuShoKeiB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShunyuShoKeiB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShunyuShoKeiB.Name = "txtShunyuShoKeiB"
        Me.txtShunyuShoKeiB.ReadOnly = True
        Me.txtShunyuShoKeiB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterKeyAction_NextControl, GrapeCity.Win.Input.KeyActions.EnterKeyAction_PreviousControl})
        Me.txtShunyuShoKeiB.Size = New System.Drawing.Size(160, 21)
        Me.txtShunyuShoKeiB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShoKeiB.TabIndex = 17
        Me.txtShunyuShoKeiB.TabStop = False
        Me.txtShunyuShoKeiB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShunyuShoKeiB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuShoKeiB.Value = Nothing
        '
        'txtShunyuShoKeiA
        '
        Me.txtShunyuShoKeiA.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuShoKeiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuShoKeiA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShunyuShoKeiA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuShoKeiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuShoKeiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShoKeiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuShoKeiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuShoKeiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtShunyuShoKeiA.Location = New System.Drawing.Point(219, 141)
        Me.txtShunyuShoKeiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtShunyuShoKeiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtShunyuShoKeiA.Name = "txtShunyuShoKeiA"
        Me.txtShunyuShoKeiA.ReadOnly = True
        Me.txtShunyuShoKeiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterKeyAction_NextControl, GrapeCity.Win.Input.KeyActions.EnterKeyAction_PreviousControl})
        Me.txtShunyuShoKeiA.Size = New System.Drawing.Size(160, 21)
        Me.txtShunyuShoKeiA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShoKeiA.TabIndex = 16
        Me.txtShunyuShoKeiA.TabStop = False
        Me.txtShunyuShoKeiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShunyuShoKeiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuShoKeiA.Value = Nothing
        '
        'txtZatsushunyuB
        '
        Me.txtZatsushunyuB.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZatsushunyuB.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtZatsushunyuB.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZatsushunyuB.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZatsushunyuB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZatsushunyuB.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZatsushunyuB.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtZatsushunyuB.Location = New System.Drawing.Point(382, 93)
        Me.txtZatsushunyuB.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZatsushunyuB.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZatsushunyuB.Name = "txtZatsushunyuB"
        Me.txtZatsushunyuB.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterKeyAction_NextControl, GrapeCity.Win.Input.KeyActions.EnterKeyAction_PreviousControl})
        Me.txtZatsushunyuB.Size = New System.Drawing.Size(160, 21)
        Me.txtZatsushunyuB.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZatsushunyuB.TabIndex = 11
        Me.txtZatsushunyuB.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZatsushunyuB.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZatsushunyuB.Value = Nothing
        '
        'txtZatsushunyuA
        '
        Me.txtZatsushunyuA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZatsushunyuA.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtZatsushunyuA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZatsushunyuA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZatsushunyuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZatsushunyuA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZatsushunyuA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtZatsushunyuA.Location = New System.Drawing.Point(219, 93)
        Me.txtZatsushunyuA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtZatsushunyuA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtZatsushunyuA.Name = "txtZatsushunyuA"
        Me.txtZatsushunyuA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterKeyAction_NextControl, GrapeCity.Win.Input.KeyActions.EnterKeyAction_PreviousControl})
        Me.txtZatsushunyuA.Size = New System.Drawing.Size(160, 21)
        Me.txtZatsushunyuA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZatsushunyuA.TabIndex = 10
        Me.txtZatsushunyuA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZatsushunyuA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZatsushunyuA.Value = Nothing
        '
        'txtZatsushunyuC
        '
        Me.txtZatsushunyuC.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZatsushunyuC.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZatsushunyuC.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtZatsushunyuC.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZatsushunyuC.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZatsushunyuC.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZatsushunyuC.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZatsushunyuC.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtZatsushunyuC.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtZatsushunyuC.Location = New System.Drawing.Point(545, 93)
    End Sub
End Class
