Partial Class frmShz10PerT05x02x
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 706)
        Me.JalnorexLine45.TabIndex = 53
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2RightBottom2
        Me.JalnorexLine46.Location = New System.Drawing.Point(388, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 731)
        Me.JalnorexLine46.TabIndex = 51
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Left2RightHorizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 59)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(925, 1)
        Me.JalnorexLine47.TabIndex = 52
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2RightBottom2
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(923, 2)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(2, 804)
        Me.JalnorexLine48.TabIndex = 11
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Left2RightHorizontal
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(2, 806)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(923, 2)
        Me.JalnorexLine49.TabIndex = 38
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Left2RightHorizontal
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(923, 2)
        Me.JalnorexLine50.TabIndex = 1
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2RightBottom2
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(2, 808)
        Me.JalnorexLine51.TabIndex = 0
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Left2RightHorizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(40, 429)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(883, 1)
        Me.JalnorexLine52.TabIndex = 1795
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Left2RightHorizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(40, 579)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(883, 1)
        Me.JalnorexLine54.TabIndex = 1797
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Left2RightHorizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(40, 504)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(883, 1)
        Me.JalnorexLine53.TabIndex = 1796
        Me.JalnorexLine53.TabStop = False
        '
        'lblJigyoName2
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblJigyoName2.Appearance = Appearance64
        Me.lblJigyoName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoName2.JustifyFull = True
        Me.lblJigyoName2.JustifyPaddingLeft = 1
        Me.lblJigyoName2.JustifyPaddingRight = 1
        Me.lblJigyoName2.Location = New System.Drawing.Point(566, 33)
        Me.lblJigyoName2.Name = "lblJigyoName2"
        Me.lblJigyoName2.Size = New System.Drawing.Size(178, 20)
        Me.lblJigyoName2.TabIndex = 1983
        Me.lblJigyoName2.Text = "()"
        '
        'lblJigyoName1
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblJigyoName1.Appearance = Appearance65
        Me.lblJigyoName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoName1.JustifyFull = True
        Me.lblJigyoName1.JustifyPaddingLeft = 1
        Me.lblJigyoName1.JustifyPaddingRight = 1
        Me.lblJigyoName1.Location = New System.Drawing.Point(388, 33)
        Me.lblJigyoName1.Name = "lblJigyoName1"
        Me.lblJigyoName1.Size = New System.Drawing.Size(178, 20)
        Me.lblJigyoName1.TabIndex = 1985
        Me.lblJigyoName1.Text = "()"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2Right
        Me.JalnorexLine56.Location = New System.Drawing.Point(745, 59)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(179, 73)
        Me.JalnorexLine56.TabIndex = 2052
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2Right
        Me.JalnorexLine20.Location = New System.Drawing.Point(745, 132)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(179, 73)
        Me.JalnorexLine20.TabIndex = 2012
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2Right
        Me.JalnorexLine41.Location = New System.Drawing.Point(745, 205)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(179, 73)
        Me.JalnorexLine41.TabIndex = 2013
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2Right
        Me.JalnorexLine57.Location = New System.Drawing.Point(745, 278)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(179, 75)
        Me.JalnorexLine57.TabIndex = 2014
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2Right
        Me.JalnorexLine59.Location = New System.Drawing.Point(745, 429)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(179, 75)
        Me.JalnorexLine59.TabIndex = 2016
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2Right
        Me.JalnorexLine60.Location = New System.Drawing.Point(745, 504)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(179, 75)
        Me.JalnorexLine60.TabIndex = 2038
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2Right
        Me.JalnorexLine58.Location = New System.Drawing.Point(745, 353)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(179, 76)
        Me.JalnorexLine58.TabIndex = 2015
        Me.JalnorexLine58.TabStop = False
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Controls.Add(Me.pnlInput4)
        Me.pnlBase.Controls.Add(Me.pnlInput3)
        Me.pnlBase.Controls.Add(Me.pnlInput2)
        Me.pnlBase.Location = New System.Drawing.Point(3, 55)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(839, 452)
        Me.pnlBase.TabIndex = 0
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.lblName2)
        Me.pnlInput1.Controls.Add(Me.txtToTaishoKikan)
        Me.pnlInput1.Controls.Add(Me.txtFromTaishoKikan)
        Me.pnlInput1.Controls.Add(Me.lblTaishoKikan2)
        Me.pnlInput1.Controls.Add(Me.txtToKazeiKikan)
        Me.pnlInput1.Controls.Add(Me.lblName1)
        Me.pnlInput1.Controls.Add(Me.txtFromKazeiKikan)
        Me.pnlInput1.Controls.Add(Me.txtName)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine5)
        Me.pnlInput1.Controls.Add(Me.lblKazeiKikan2)
        Me.pnlInput1.Controls.Add(Me.lblTaishoKikan1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput1.Controls.Add(Me.lblKazeiKikan1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine63)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 1)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(925, 56)
        Me.pnlInput1.TabIndex = 1
        '
        'lblName2
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Top"
        Me.lblName2.Appearance = Appearance66
        Me.lblName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName2.JustifyFull = True
        Me.lblName2.Location = New System.Drawing.Point(517, 29)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(69, 25)
        Me.lblName2.TabIndex = 2086
        Me.lblName2.Text = "名　称"
        '
        'txtToTaishoKikan
        '
        Me.txtToTaishoKikan.Day = 0
        Me.txtToTaishoKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToTaishoKikan.Era = ""
        Me.txtToTaishoKikan.EraNumber = 0
        Me.txtToTaishoKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtToTaishoKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToTaishoKikan.Location = New System.Drawing.Point(326, 31)
        Me.txtToTaishoKikan.Month = 0
        Me.txtToTaishoKikan.Name = "txtToTaishoKikan"
        Me.txtToTaishoKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToTaishoKikan.TabIndex = 4
        Me.txtToTaishoKikan.Value = New Date(CType(0, Long))
        Me.txtToTaishoKikan.Year = 0
        '
        'txtFromTaishoKikan
        '
        Me.txtFromTaishoKikan.Day = 0
        Me.txtFromTaishoKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromTaishoKikan.Era = ""
        Me.txtFromTaishoKikan.EraNumber = 0
        Me.txtFromTaishoKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtFromTaishoKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromTaishoKikan.Location = New System.Drawing.Point(118, 31)
        Me.txtFromTaishoKikan.Month = 0
        Me.txtFromTaishoKikan.Name = "txtFromTaishoKikan"
        Me.txtFromTaishoKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromTaishoKikan.TabIndex = 3
        Me.txtFromTaishoKikan.Value = New Date(CType(0, Long))
        Me.txtFromTaishoKikan.Year = 0
        '
        'lblTaishoKikan2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTaishoKikan2.Appearance = Appearance8
        Me.lblTaishoKikan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTaishoKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTaishoKikan2.Location = New System.Drawing.Point(294, 30)
        Me.lblTaishoKikan2.Name = "lblTaishoKikan2"
        Me.lblTaishoKikan2.Size = New System.Drawing.Size(39, 23)
        Me.lblTaishoKikan2.TabIndex = 2036
        Me.lblTaishoKikan2.Text = "～"
        '
        'txtToKazeiKikan
        '
        Me.txtToKazeiKikan.Day = 0
        Me.txtToKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Era = ""
        Me.txtToKazeiKikan.EraNumber = 0
        Me.txtToKazeiKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToKazeiKikan.Location = New System.Drawing.Point(326, 4)
        Me.txtToKazeiKikan.Month = 0
        Me.txtToKazeiKikan.Name = "txtToKazeiKikan"
        Me.txtToKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToKazeiKikan.TabIndex = 2
        Me.txtToKazeiKikan.TabStop = False
        Me.txtToKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Year = 0
        '
        'lblName1
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblName1.Appearance = Appearance9
        Me.lblName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName1.JustifyFull = True
        Me.lblName1.Location = New System.Drawing.Point(517, 3)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(69, 25)
        Me.lblName1.TabIndex = 5
        Me.lblName1.Text = "氏名又は"
        '
        'txtFromKazeiKikan
        '
        Me.txtFromKazeiKikan.Day = 0
        Me.txtFromKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Era = ""
        Me.txtFromKazeiKikan.EraNumber = 0
        Me.txtFromKazeiKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromKazeiKikan.Location = New System.Drawing.Point(118, 4)
        Me.txtFromKazeiKikan.Month = 0
        Me.txtFromKazeiKikan.Name = "txtFromKazeiKikan"
        Me.txtFromKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromKazeiKikan.TabIndex = 1
        Me.txtFromKazeiKikan.TabStop = False
        Me.txtFromKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Year = 0
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtName.Location = New System.Drawing.Point(590, 16)
        Me.txtName.MaxLength = 40
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoToNextControl, GrapeCity.Win.Input.KeyActions.GoToPreviousControl})
        Me.txtName.Size = New System.Drawing.Size(330, 25)
        Me.txtName.TabIndex = 5
        Me.txtName.TabStop = False
        Me.txtName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2RightBottom2
        Me.JalnorexLine5.Location = New System.Drawing.Point(515, -1)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine5.TabIndex = 1941
        Me.JalnorexLine5.TabStop = False
        '
        'lblKazeiKikan2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKazeiKikan2.Appearance = Appearance10
        Me.lblKazeiKikan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiKikan2.Location = New System.Drawing.Point(294, 4)
        Me.lblKazeiKikan2.Name = "lblKazeiKikan2"
        Me.lblKazeiKikan2.Size = New System.Drawing.Size(39, 23)
        Me.lblKazeiKikan2.TabIndex = 1939
        Me.lblKazeiKikan2.Text = "～"
        '
        'lblTaishoKikan1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblTaishoKikan1.Appearance = Appearance11
        Me.lblTaishoKikan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTaishoKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTaishoKikan1.JustifyFull = True
        Me.lblTaishoKikan1.Location = New System.Drawing.Point(2, 30)
        Me.lblTaishoKikan1.Name = "lblTaishoKikan1"
        Me.lblTaishoKikan1.Size = New System.Drawing.Size(109, 23)
        Me.lblTaishoKikan1.TabIndex = 10
        Me.lblTaishoKikan1.Text = "適用対象期間"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2RightBottom2
        Me.JalnorexLine21.Location = New System.Drawing.Point(586, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine21.TabIndex = 54
        Me.JalnorexLine21.TabStop = False
        '
        'lblKazeiKikan1
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblKazeiKikan1.Appearance = Appearance67
        Me.lblKazeiKikan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiKikan1.JustifyFull = True
        Me.lblKazeiKikan1.Location = New System.Drawing.Point(2, 4)
        Me.lblKazeiKikan1.Name = "lblKazeiKikan1"
        Me.lblKazeiKikan1.Size = New System.Drawing.Size(109, 23)
        Me.lblKazeiKikan1.TabIndex = 0
        Me.lblKazeiKikan1.Text = "課税期間"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2RightBottom2
        Me.JalnorexLine22.Location = New System.Drawing.Point(113, 0)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine22.TabIndex = 51
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Left2RightHorizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 27)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(515, 1)
        Me.JalnorexLine23.TabIndex = 9
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2RightBottom2
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(923, 2)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(2, 52)
        Me.JalnorexLine24.TabIndex = 3
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Left2RightHorizontal
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(2, 54)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(923, 2)
        Me.JalnorexLine25.TabIndex = 17
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Left2RightHorizontal
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(923, 2)
        Me.JalnorexLine26.TabIndex = 1
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2RightBottom2
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(2, 56)
        Me.JalnorexLine63.TabIndex = 0
        Me.JalnorexLine63.TabStop = False
        '
        'pnlInput4
        '
        Me.pnlInput4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput4.Controls.Add(Me.lblKingaku12x3)
        Me.pnlInput4.Controls.Add(Me.lblKingaku13x3)
        Me.pnlInput4.Controls.Add(Me.txtKingaku12)
        Me.pnlInput4.Controls.Add(Me.txtKingaku13)
        Me.pnlInput4.Controls.Add(Me.lblKingaku12No)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine61)
        Me.pnlInput4.Controls.Add(Me.lblKingaku12Yen)
        Me.pnlInput4.Controls.Add(Me.lblKingaku13x1)
        Me.pnlInput4.Controls.Add(Me.lblKingaku13x2)
        Me.pnlInput4.Controls.Add(Me.lblKingaku13No)
        Me.pnlInput4.Controls.Add(Me.lblKingaku12x2)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine65)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine66)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine67)
        Me.pnlInput4.Controls.Add(Me.lblZenjigyo)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine68)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine69)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine70)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine71)
        Me.pnlInput4.Controls.Add(Me.lblKingaku12x1)
        Me.pnlInput4.Location = New System.Drawing.Point(0, 1093)
        Me.pnlInput4.Name = "pnlInput4"
        Me.pnlInput4.Size = New System.Drawing.Size(924, 168)
        Me.pnlInput4.TabIndex = 4
        '
        'lblKingaku12x3
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKingaku12x3.Appearance = Appearance12
        Me.lblKingaku12x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku12x3.Location = New System.Drawing.Point(41, 54)
        Me.lblKingaku12x3.Name = "lblKingaku12x3"
        Me.lblKingaku12x3.Size = New System.Drawing.Size(324, 21)
        Me.lblKingaku12x3.TabIndex = 2040
        Me.lblKingaku12x3.Text = " (⑧合計＋⑩)"
        '
        'lblKingaku13x3
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKingaku13x3.Appearance = Appearance13
        Me.lblKingaku13x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku13x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku13x3.Location = New System.Drawing.Point(41, 135)
        Me.lblKingaku13x3.Name = "lblKingaku13x3"
        Me.lblKingaku13x3.Size = New System.Drawing.Size(324, 21)
        Me.lblKingaku13x3.TabIndex = 2039
        Me.lblKingaku13x3.Text = " (⑨合計＋⑪)"
        '
        'txtKingaku13
        '
        Me.txtKingaku13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKingaku13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku13.Location = New System.Drawing.Point(578, 112)
        Me.txtKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku13.Name = "txtKingaku13"
        Me.txtKingaku13.ReadOnly = True
        Me.txtKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowCalculator, GrapeCity.Win.Input.KeyActions.ShowCalculator, GrapeCity.Win.Input.KeyActions.ShowCalculator, GrapeCity.Win.Input.KeyActions.ShowCalculator, GrapeCity.Win.Input.KeyActions.GoToNextControl, GrapeCity.Win.Input.KeyActions.GoToPreviousControl})
        Me.txtKingaku13.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13.TabIndex = 31
        Me.txtKingaku13.TabStop = False
        Me.txtKingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku13.Value = Nothing
        '
        'lblKingaku12No
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKingaku12No.Appearance = Appearance14
        Me.lblKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku12No.Location = New System.Drawing.Point(367, 2)
        Me.lblKingaku12No.Name = "lblKingaku12No"
        Me.lblKingaku12No.Size = New System.Drawing.Size(20, 80)
        Me.lblKingaku12No.TabIndex = 1886
        Me.lblKingaku12No.Text = "⑫"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.LeftTop2RightBottom2
        Me.JalnorexLine61.Location = New System.Drawing.Point(388, 1)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 168)
        Me.JalnorexLine61.TabIndex = 1912
        Me.JalnorexLine61.TabStop = False
        '
        'lblKingaku12Yen
        '
        Me.lblKingaku12Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku12Yen.Location = New System.Drawing.Point(902, 5)
        Me.lblKingaku12Yen.Name = "lblKingaku12Yen"
        Me.lblKingaku12Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku12Yen.TabIndex = 1911
        Me.lblKingaku12Yen.Text = "円"
        '
        'lblKingaku13x1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKingaku13x1.Appearance = Appearance15
        Me.lblKingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku13x1.JustifyFull = True
        Me.lblKingaku13x1.Location = New System.Drawing.Point(41, 95)
        Me.lblKingaku13x1.Name = "lblKingaku13x1"
        Me.lblKingaku13x1.Size = New System.Drawing.Size(324, 21)
        Me.lblKingaku13x1.TabIndex = 1897
        Me.lblKingaku13x1.Text = "軽減対象資産の譲渡等以外の課税資産の譲渡等"
        '
        'lblKingaku13x2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKingaku13x2.Appearance = Appearance16
        Me.lblKingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku13x2.JustifyFull = True
        Me.lblKingaku13x2.Location = New System.Drawing.Point(41, 117)
        Me.lblKingaku13x2.Name = "lblKingaku13x2"
        Me.lblKingaku13x2.Size = New System.Drawing.Size(324, 21)
        Me.lblKingaku13x2.TabIndex = 1899
        Me.lblKingaku13x2.Text = "(税率7.8％適用分)の対価の額の合計額(税抜き)"
        '
        'lblKingaku13No
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKingaku13No.Appearance = Appearance17
        Me.lblKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku13No.Location = New System.Drawing.Point(367, 84)
        Me.lblKingaku13No.Name = "lblKingaku13No"
        Me.lblKingaku13No.Size = New System.Drawing.Size(20, 80)
        Me.lblKingaku13No.TabIndex = 1887
        Me.lblKingaku13No.Text = "⑬"
        '
        'lblKingaku12x2
        '
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKingaku12x2.Appearance = Appearance18
        Me.lblKingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku12x2.Location = New System.Drawing.Point(41, 32)
    End Sub

End Class
