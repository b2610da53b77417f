Partial Public Class frmShzShinkokushoIppan
    Inherits Shz.UI2005.frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtNozeiti1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeiti1.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeiti1.TabIndex = 2
        Me.txtNozeiti1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeiti1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeimusyotyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimusyotyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimusyotyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimusyotyoName.Location = New System.Drawing.Point(102, 7)
        Me.txtZeimusyotyoName.MaxHistoryCount = 0
        Me.txtZeimusyotyoName.MaxLength = 24
        Me.txtZeimusyotyoName.Name = "txtZeimusyotyoName"
        Me.txtZeimusyotyoName.ReadOnly = True
        Me.txtZeimusyotyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeimusyotyoName.Size = New System.Drawing.Size(256, 22)
        Me.txtZeimusyotyoName.TabIndex = 0
        Me.txtZeimusyotyoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeimusyotyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        appearance19.BorderColor = System.Drawing.Color.Black
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblKeiriTantoSimei.Appearance = appearance19
        Me.lblKeiriTantoSimei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeiriTantoSimei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeiriTantoSimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriTantoSimei.JustifyPaddingLeft = 10
        Me.lblKeiriTantoSimei.JustifyPaddingRight = 10
        Me.lblKeiriTantoSimei.Location = New System.Drawing.Point(5, 225)
        Me.lblKeiriTantoSimei.Name = "lblKeiriTantoSimei"
        Me.lblKeiriTantoSimei.Size = New System.Drawing.Size(91, 40)
        Me.lblKeiriTantoSimei.TabIndex = 889
        Me.lblKeiriTantoSimei.Text = "経理担当者氏　　　名"
        appearance20.BorderColor = System.Drawing.Color.Black
        appearance20.TextHAlignAsString = "Right"
        appearance20.TextVAlignAsString = "Middle"
        Me.JalnorexLabel3.Appearance = appearance20
        Me.JalnorexLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel3.Location = New System.Drawing.Point(95, 225)
        Me.JalnorexLabel3.Name = "JalnorexLabel3"
        Me.JalnorexLabel3.Size = New System.Drawing.Size(353, 40)
        Me.JalnorexLabel3.TabIndex = 887
        Me.JalnorexLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine3.Location = New System.Drawing.Point(95, 198)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine3.TabIndex = 884
        Me.JalnorexLine3.TabStop = False
        appearance21.BorderColor = System.Drawing.Color.Black
        appearance21.TextHAlignAsString = "Right"
        appearance21.TextVAlignAsString = "Bottom"
        Me.JalnorexLabel2.Appearance = appearance21
        Me.JalnorexLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel2.JustifyPaddingLeft = 10
        Me.JalnorexLabel2.JustifyPaddingRight = 10
        Me.JalnorexLabel2.Location = New System.Drawing.Point(95, 177)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(353, 50)
        Me.JalnorexLabel2.TabIndex = 883
        appearance22.BorderColor = System.Drawing.Color.Black
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblDaihyoSimei.Appearance = appearance22
        Me.lblDaihyoSimei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoSimei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDaihyoSimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoSimei.JustifyPaddingLeft = 10
        Me.lblDaihyoSimei.JustifyPaddingRight = 10
        Me.lblDaihyoSimei.Location = New System.Drawing.Point(5, 177)
        Me.lblDaihyoSimei.Name = "lblDaihyoSimei"
        Me.lblDaihyoSimei.Size = New System.Drawing.Size(91, 50)
        Me.lblDaihyoSimei.TabIndex = 882
        Me.lblDaihyoSimei.Text = "(フリガナ)代表者氏名又 は 氏名"
        Me.JalnorexLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine1.Location = New System.Drawing.Point(96, 149)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine1.TabIndex = 879
        Me.JalnorexLine1.TabStop = False
        appearance23.BorderColor = System.Drawing.Color.Black
        appearance23.TextHAlignAsString = "Right"
        appearance23.TextVAlignAsString = "Bottom"
        Me.JalnorexLabel1.Appearance = appearance23
        Me.JalnorexLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.JustifyPaddingLeft = 10
        Me.JalnorexLabel1.JustifyPaddingRight = 10
        Me.JalnorexLabel1.Location = New System.Drawing.Point(95, 128)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(353, 50)
        Me.JalnorexLabel1.TabIndex = 878
        appearance24.BorderColor = System.Drawing.Color.Black
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblMeisho.Appearance = appearance24
        Me.lblMeisho.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisho.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisho.JustifyPaddingLeft = 10
        Me.lblMeisho.JustifyPaddingRight = 10
        Me.lblMeisho.Location = New System.Drawing.Point(5, 128)
        Me.lblMeisho.Name = "lblMeisho"
        Me.lblMeisho.Size = New System.Drawing.Size(91, 50)
        Me.lblMeisho.TabIndex = 877
        Me.lblMeisho.Text = "(フリガナ)名　　　称又 は 屋号"
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Bottom"
        Me.lblTelNo1.Appearance = appearance25
        Me.lblTelNo1.AutoSize = True
        Me.lblTelNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTelNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTelNo1.Location = New System.Drawing.Point(231, 109)
        Me.lblTelNo1.Name = "lblTelNo1"
        Me.lblTelNo1.Size = New System.Drawing.Size(75, 17)
        Me.lblTelNo1.TabIndex = 874
        Me.lblTelNo1.Text = "(電話番号"
        appearance26.BorderColor = System.Drawing.Color.Black
        appearance26.TextHAlignAsString = "Right"
        appearance26.TextVAlignAsString = "Bottom"
        Me.lblNozeiti2.Appearance = appearance26
        Me.lblNozeiti2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeiti2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeiti2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeiti2.JustifyPaddingLeft = 10
        Me.lblNozeiti2.JustifyPaddingRight = 10
        Me.lblNozeiti2.Location = New System.Drawing.Point(95, 32)
        Me.lblNozeiti2.Name = "lblNozeiti2"
        Me.lblNozeiti2.Size = New System.Drawing.Size(353, 97)
        Me.lblNozeiti2.TabIndex = 873
        Me.lblNozeiti2.Text = ")"
        appearance27.BorderColor = System.Drawing.Color.Black
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblNozeiti.Appearance = appearance27
        Me.lblNozeiti.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeiti.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeiti.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeiti.JustifyPaddingLeft = 10
        Me.lblNozeiti.JustifyPaddingRight = 10
        Me.lblNozeiti.Location = New System.Drawing.Point(5, 32)
        Me.lblNozeiti.Name = "lblNozeiti"
        Me.lblNozeiti.Size = New System.Drawing.Size(91, 97)
        Me.lblNozeiti.TabIndex = 866
        Me.lblNozeiti.Text = "納　税　地"
        appearance33.BorderColor = System.Drawing.Color.Black
        appearance33.TextHAlignAsString = "Right"
        appearance33.TextVAlignAsString = "Middle"
        Me.lblZeimusyotyoName.Appearance = appearance33
        Me.lblZeimusyotyoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimusyotyoName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimusyotyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimusyotyoName.Location = New System.Drawing.Point(5, 3)
        Me.lblZeimusyotyoName.Name = "lblZeimusyotyoName"
        Me.lblZeimusyotyoName.Size = New System.Drawing.Size(443, 30)
        Me.lblZeimusyotyoName.TabIndex = 865
        Me.lblZeimusyotyoName.Text = "税務署長殿"
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine4
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(447, 266)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.txtItaru2)
        Me.JalnorexPanel2.Controls.Add(Me.txtJi2)
        Me.JalnorexPanel2.Controls.Add(Me.txtItaru1)
        Me.JalnorexPanel2.Controls.Add(Me.txtJi1)
        Me.JalnorexPanel2.Controls.Add(Me.cboSinkoku)
        Me.JalnorexPanel2.Controls.Add(Me.lblKikan3)
        Me.JalnorexPanel2.Controls.Add(Me.lblKikan2)
        Me.JalnorexPanel2.Controls.Add(Me.lblKikan1)
        Me.JalnorexPanel2.Controls.Add(Me.lblItaru2)
        Me.JalnorexPanel2.Controls.Add(Me.lblJi2)
        Me.JalnorexPanel2.Controls.Add(Me.lblTitle)
        Me.JalnorexPanel2.Controls.Add(Me.lblItaru1)
        Me.JalnorexPanel2.Controls.Add(Me.lblJi1)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(5, 362)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(816, 80)
        Me.JalnorexPanel2.TabIndex = 4
        '
        'txtItaru2
        '
        Me.txtItaru2.Day = 0
        Me.txtItaru2.DefaultValue = New Date(CType(0, Long))
        Me.txtItaru2.Era = ""
        Me.txtItaru2.EraNumber = 0
        Me.txtItaru2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtItaru2.Location = New System.Drawing.Point(624, 53)
        Me.txtItaru2.Month = 0
        Me.txtItaru2.Name = "txtItaru2"
        Me.txtItaru2.Size = New System.Drawing.Size(184, 21)
        Me.txtItaru2.TabIndex = 4
        Me.txtItaru2.Value = New Date(CType(0, Long))
        Me.txtItaru2.Year = 0
        '
        'txtJi2
        '
        Me.txtJi2.Day = 0
        Me.txtJi2.DefaultValue = New Date(CType(0, Long))
        Me.txtJi2.Era = ""
        Me.txtJi2.EraNumber = 0
        Me.txtJi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJi2.Location = New System.Drawing.Point(624, 6)
        Me.txtJi2.Month = 0
        Me.txtJi2.Name = "txtJi2"
        Me.txtJi2.Size = New System.Drawing.Size(184, 21)
        Me.txtJi2.TabIndex = 3
        Me.txtJi2.Value = New Date(CType(0, Long))
        Me.txtJi2.Year = 0
        '
        'txtItaru1
        '
        Me.txtItaru1.Day = 0
        Me.txtItaru1.DefaultValue = New Date(CType(0, Long))
        Me.txtItaru1.Era = ""
        Me.txtItaru1.EraNumber = 0
        Me.txtItaru1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtItaru1.Location = New System.Drawing.Point(37, 53)
        Me.txtItaru1.Month = 0
        Me.txtItaru1.Name = "txtItaru1"
        Me.txtItaru1.Size = New System.Drawing.Size(184, 21)
        Me.txtItaru1.TabIndex = 1
        Me.txtItaru1.Value = New Date(CType(0, Long))
        Me.txtItaru1.Year = 0
        '
        'txtJi1
        '
        Me.txtJi1.Day = 0
        Me.txtJi1.DefaultValue = New Date(CType(0, Long))
        Me.txtJi1.Era = ""
        Me.txtJi1.EraNumber = 0
        Me.txtJi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJi1.Location = New System.Drawing.Point(37, 6)
        Me.txtJi1.Month = 0
        Me.txtJi1.Name = "txtJi1"
        Me.txtJi1.Size = New System.Drawing.Size(184, 21)
        Me.txtJi1.TabIndex = 0
        Me.txtJi1.Value = New Date(CType(0, Long))
        Me.txtJi1.Year = 0
        '
        'cboSinkoku
        '
        Me.cboSinkoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Shadow
        Me.cboSinkoku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSinkoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSinkoku.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "確定", Nothing, CType("1", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "中間", Nothing, CType("2", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正確定", Nothing, CType("3", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正中間", Nothing, CType("4", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboSinkoku.Location = New System.Drawing.Point(330, 37)
        Me.cboSinkoku.Name = "cboSinkoku"
        Me.cboSinkoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSinkoku.Size = New System.Drawing.Size(93, 21)
        Me.cboSinkoku.TabIndex = 2
        Me.cboSinkoku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboSinkoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboSinkoku.Value = ""
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Bottom"
        Me.lblKikan3.Appearance = appearance1
        Me.lblKikan3.AutoSize = True
        Me.lblKikan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikan3.Location = New System.Drawing.Point(512, 55)
        Me.lblKikan3.Name = "lblKikan3"
        Me.lblKikan3.Size = New System.Drawing.Size(67, 17)
        Me.lblKikan3.TabIndex = 883
        Me.lblKikan3.Text = "対象期間"
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Bottom"
        Me.lblKikan2.Appearance = appearance2
        Me.lblKikan2.AutoSize = True
        Me.lblKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikan2.Location = New System.Drawing.Point(512, 32)
        Me.lblKikan2.Name = "lblKikan2"
        Me.lblKikan2.Size = New System.Drawing.Size(67, 17)
        Me.lblKikan2.TabIndex = 882
        Me.lblKikan2.Text = "の場合の"
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblKikan1.Appearance = appearance5
        Me.lblKikan1.AutoSize = True
        Me.lblKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikan1.Location = New System.Drawing.Point(512, 8)
        Me.lblKikan1.Name = "lblKikan1"
        Me.lblKikan1.Size = New System.Drawing.Size(67, 17)
        Me.lblKikan1.TabIndex = 881
        Me.lblKikan1.Text = "中間申告"
        '
        'lblItaru2
        '
        Me.lblItaru2.AutoSize = True
        Me.lblItaru2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItaru2.Location = New System.Drawing.Point(600, 55)
        Me.lblItaru2.Name = "lblItaru2"
        Me.lblItaru2.Size = New System.Drawing.Size(21, 17)
        Me.lblItaru2.TabIndex = 880
        Me.lblItaru2.Text = "至"
        '
        'lblJi2
        '
        Me.lblJi2.AutoSize = True
        Me.lblJi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJi2.Location = New System.Drawing.Point(600, 8)
        Me.lblJi2.Name = "lblJi2"
        Me.lblJi2.Size = New System.Drawing.Size(21, 17)
        Me.lblJi2.TabIndex = 879
        Me.lblJi2.Text = "自"
        appearance14.BorderColor = System.Drawing.SystemColors.Control
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = appearance14
        Me.lblTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.JustifyPaddingLeft = 10
        Me.lblTitle.JustifyPaddingRight = 10
        Me.lblTitle.Location = New System.Drawing.Point(248, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(240, 35)
        Me.lblTitle.TabIndex = 878
        Me.lblTitle.Text = "課税期間分の消費税及び地方　　消費税の(　　　　　　)申告書"
        '
        'lblItaru1
        '
        Me.lblItaru1.AutoSize = True
        Me.lblItaru1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItaru1.Location = New System.Drawing.Point(8, 55)
        Me.lblItaru1.Name = "lblItaru1"
        Me.lblItaru1.Size = New System.Drawing.Size(21, 17)
        Me.lblItaru1.TabIndex = 820
        Me.lblItaru1.Text = "至"
        '
        'lblJi1
        '
        Me.lblJi1.AutoSize = True
        Me.lblJi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJi1.Location = New System.Drawing.Point(8, 8)
        Me.lblJi1.Name = "lblJi1"
        Me.lblJi1.Size = New System.Drawing.Size(21, 17)
        Me.lblJi1.TabIndex = 10
        Me.lblJi1.Text = "自"
        '
        'JalnorexPanel3
        '
        Me.JalnorexPanel3.Controls.Add(Me.txtSasihikinofuzeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtTyukannofuKanpuJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtSasihikizeigaku2)
        Me.JalnorexPanel3.Controls.Add(Me.txtNozeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtNofuJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtSasihikinofuJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtTyukannofuJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtKikakuteiJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtKanpugaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtKojofusokukanpuzeigaku2)
        Me.JalnorexPanel3.Controls.Add(Me.txtTyukannofukanpuzeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtNofuzeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtTyukannofuzeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtSasihikizeigaku1)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine44)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine43)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine42)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine41)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine40)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine39)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine38)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine37)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine36)
        Me.JalnorexPanel3.Controls.Add(Me.txtKazeihyojungaku)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine30)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo25)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo24)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango24)
        Me.JalnorexPanel3.Controls.Add(Me.lblSasihikinofuJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblKikakuteiJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango23)
        Me.JalnorexPanel3.Controls.Add(Me.lblShuseiSinkoku2)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine19)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo21_3)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo23)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango22)
        Me.JalnorexPanel3.Controls.Add(Me.lblTyukannofuKanpuJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine18)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo22)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo21_2)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango21)
        Me.JalnorexPanel3.Controls.Add(Me.lblNofuJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo21)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango20)
        Me.JalnorexPanel3.Controls.Add(Me.lblTyukannofuJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango19)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo20)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango18)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo19)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine16)
        Me.JalnorexPanel3.Controls.Add(Me.lblNozeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblKanpugaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblJotoWarigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango17)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo18)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango16)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo17)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine15)
        Me.JalnorexPanel3.Controls.Add(Me.lblSasihikizeigaku2)
        Me.JalnorexPanel3.Controls.Add(Me.lblKojofusokukanpuzeigaku2)
        Me.JalnorexPanel3.Controls.Add(Me.lblTihoShohizeiKazeihyojun)
        Me.JalnorexPanel3.Controls.Add(Me.lblTihoSyohizeiKeisan)
        Me.JalnorexPanel3.Controls.Add(Me.txtSisanJoto)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango15)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo16)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine14)
        Me.JalnorexPanel3.Controls.Add(Me.txtKazeiSisanJoto)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango14)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo15)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine13)
        Me.JalnorexPanel3.Controls.Add(Me.lblSisanJoto)
        Me.JalnorexPanel3.Controls.Add(Me.lblKazeiSisanJoto)
        Me.JalnorexPanel3.Controls.Add(Me.lblKazeiuriageWariai1)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango13)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo14)
        Me.JalnorexPanel3.Controls.Add(Me.lblSasihikinofuzeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblKikakuteizeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango12)
        Me.JalnorexPanel3.Controls.Add(Me.txtKikakuteizeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo13)
        Me.JalnorexPanel3.Controls.Add(Me.lblShuseiSinkoku1)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine12)
        Me.JalnorexPanel3.Controls.Add(Me.lblKeta)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango11)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo12)
        Me.JalnorexPanel3.Controls.Add(Me.lblTyukannofukanpuzeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango10)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo11)
        Me.JalnorexPanel3.Controls.Add(Me.lblNofuzeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango9)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo10)
        Me.JalnorexPanel3.Controls.Add(Me.lblTyukannofuzeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango8)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo9)
        Me.JalnorexPanel3.Controls.Add(Me.lblSasihikizeigaku1)
        Me.JalnorexPanel3.Controls.Add(Me.txtKojotaishoSirezeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtKojokadaityoseizeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.txtSyohizeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango7)
        Me.JalnorexPanel3.Controls.Add(Me.txtKojofusokukanpuzeigaku1)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo8)
        Me.JalnorexPanel3.Controls.Add(Me.lblKojofusokukanpuzeigaku1)
        Me.JalnorexPanel3.Controls.Add(Me.txtKojozeigakuShokei)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo7)
        Me.JalnorexPanel3.Controls.Add(Me.lblKojozeigakuShokei)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango6)
        Me.JalnorexPanel3.Controls.Add(Me.txtKasidaore)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo6)
        Me.JalnorexPanel3.Controls.Add(Me.lblKasidaore)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango5)
        Me.JalnorexPanel3.Controls.Add(Me.txtHenkanTaika)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo5)
        Me.JalnorexPanel3.Controls.Add(Me.lblHenkanTaika)
        Me.JalnorexPanel3.Controls.Add(Me.lblKojogaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango4)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo4)
        Me.JalnorexPanel3.Controls.Add(Me.lblKojotaishoSirezeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango3)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo3)
        Me.JalnorexPanel3.Controls.Add(Me.lblKojokadaityoseizeigaku)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango2)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo2)
        Me.JalnorexPanel3.Controls.Add(Me.lblShohizeigaku1)
        Me.JalnorexPanel3.Controls.Add(Me.lblBango1)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine6)
        Me.JalnorexPanel3.Controls.Add(Me.lblNo1)
        Me.JalnorexPanel3.Controls.Add(Me.lblKazeiHyojungaku1)
        Me.JalnorexPanel3.Controls.Add(Me.lblShohizeiKeisan)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine4)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine11)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine10)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine9)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine8)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine7)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine5)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine56)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine17)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine20)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine21)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine33)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine34)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine35)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLine22)
        Me.JalnorexPanel3.Location = New System.Drawing.Point(8, 461)
        Me.JalnorexPanel3.Name = "JalnorexPanel3"
        Me.JalnorexPanel3.Size = New System.Drawing.Size(415, 752)
        Me.JalnorexPanel3.TabIndex = 5
        '
        'txtSasihikinofuzeigaku
        '
        Me.txtSasihikinofuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikinofuzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSasihikinofuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtSasihikinofuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikinofuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikinofuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikinofuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikinofuzeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikinofuzeigaku.Location = New System.Drawing.Point(216, 386)
        Me.txtSasihikinofuzeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSasihikinofuzeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSasihikinofuzeigaku.Name = "txtSasihikinofuzeigaku"
        Me.txtSasihikinofuzeigaku.ReadOnly = True
    End Sub

End Class
