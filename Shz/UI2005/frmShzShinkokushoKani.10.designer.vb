Imports Infragistics.Win

Partial Public Class frmShzShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'chkShohizeigakukeisanTokureiMuko
        '
        appearance118.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance118.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance118.FontData.SizeInPoints = 11.0!
        appearance118.TextHAlignAsString = "Right"
        appearance118.TextVAlignAsString = "Middle"
        Me.chkShohizeigakukeisanTokureiMuko.Appearance = appearance118
        Me.chkShohizeigakukeisanTokureiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkShohizeigakukeisanTokureiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkShohizeigakukeisanTokureiMuko.Location = New System.Drawing.Point(295, 124)
        Me.chkShohizeigakukeisanTokureiMuko.Name = "chkShohizeigakukeisanTokureiMuko"
        Me.chkShohizeigakukeisanTokureiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkShohizeigakukeisanTokureiMuko.TabIndex = 9
        Me.chkShohizeigakukeisanTokureiMuko.Text = "無"
        '
        'chkShohizeigakukeisanTokureiYuko
        '
        appearance119.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance119.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance119.FontData.SizeInPoints = 11.0!
        appearance119.TextHAlignAsString = "Right"
        appearance119.TextVAlignAsString = "Middle"
        Me.chkShohizeigakukeisanTokureiYuko.Appearance = appearance119
        Me.chkShohizeigakukeisanTokureiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkShohizeigakukeisanTokureiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkShohizeigakukeisanTokureiYuko.Location = New System.Drawing.Point(228, 124)
        Me.chkShohizeigakukeisanTokureiYuko.Name = "chkShohizeigakukeisanTokureiYuko"
        Me.chkShohizeigakukeisanTokureiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkShohizeigakukeisanTokureiYuko.TabIndex = 8
        Me.chkShohizeigakukeisanTokureiYuko.Text = "有"
        '
        'chkGenkinshugiKaikeiMuko
        '
        appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance3.FontData.SizeInPoints = 11.0!
        appearance3.TextHAlignAsString = "Right"
        appearance3.TextVAlignAsString = "Middle"
        Me.chkGenkinshugiKaikeiMuko.Appearance = appearance3
        Me.chkGenkinshugiKaikeiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinshugiKaikeiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinshugiKaikeiMuko.Location = New System.Drawing.Point(295, 95)
        Me.chkGenkinshugiKaikeiMuko.Name = "chkGenkinshugiKaikeiMuko"
        Me.chkGenkinshugiKaikeiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinshugiKaikeiMuko.TabIndex = 7
        Me.chkGenkinshugiKaikeiMuko.Text = "無"
        '
        'chkGenkinshugiKaikeiYuko
        '
        appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance4.FontData.SizeInPoints = 11.0!
        appearance4.TextHAlignAsString = "Right"
        appearance4.TextVAlignAsString = "Middle"
        Me.chkGenkinshugiKaikeiYuko.Appearance = appearance4
        Me.chkGenkinshugiKaikeiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinshugiKaikeiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinshugiKaikeiYuko.Location = New System.Drawing.Point(228, 95)
        Me.chkGenkinshugiKaikeiYuko.Name = "chkGenkinshugiKaikeiYuko"
        Me.chkGenkinshugiKaikeiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinshugiKaikeiYuko.TabIndex = 6
        Me.chkGenkinshugiKaikeiYuko.Text = "有"
        '
        'chkKojisinkoKijunMuko
        '
        appearance129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance129.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance129.FontData.SizeInPoints = 11.0!
        appearance129.TextHAlignAsString = "Right"
        appearance129.TextVAlignAsString = "Middle"
        Me.chkKojisinkoKijunMuko.Appearance = appearance129
        Me.chkKojisinkoKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojisinkoKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojisinkoKijunMuko.Location = New System.Drawing.Point(295, 66)
        Me.chkKojisinkoKijunMuko.Name = "chkKojisinkoKijunMuko"
        Me.chkKojisinkoKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojisinkoKijunMuko.TabIndex = 5
        Me.chkKojisinkoKijunMuko.Text = "無"
        '
        'chkKojisinkoKijunYuko
        '
        appearance130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance130.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance130.FontData.SizeInPoints = 11.0!
        appearance130.TextHAlignAsString = "Right"
        appearance130.TextVAlignAsString = "Middle"
        Me.chkKojisinkoKijunYuko.Appearance = appearance130
        Me.chkKojisinkoKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojisinkoKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojisinkoKijunYuko.Location = New System.Drawing.Point(228, 66)
        Me.chkKojisinkoKijunYuko.Name = "chkKojisinkoKijunYuko"
        Me.chkKojisinkoKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojisinkoKijunYuko.TabIndex = 4
        Me.chkKojisinkoKijunYuko.Text = "有"
        '
        'chkNobebaraiKijunMuko
        '
        appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance5.FontData.SizeInPoints = 11.0!
        appearance5.TextHAlignAsString = "Right"
        appearance5.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunMuko.Appearance = appearance5
        Me.chkNobebaraiKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.Location = New System.Drawing.Point(295, 37)
        Me.chkNobebaraiKijunMuko.Name = "chkNobebaraiKijunMuko"
        Me.chkNobebaraiKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunMuko.TabIndex = 3
        Me.chkNobebaraiKijunMuko.Text = "無"
        '
        'chkNobebaraiKijunYuko
        '
        appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance6.FontData.SizeInPoints = 11.0!
        appearance6.TextHAlignAsString = "Right"
        appearance6.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunYuko.Appearance = appearance6
        Me.chkNobebaraiKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.Location = New System.Drawing.Point(228, 37)
        Me.chkNobebaraiKijunYuko.Name = "chkNobebaraiKijunYuko"
        Me.chkNobebaraiKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunYuko.TabIndex = 2
        Me.chkNobebaraiKijunYuko.Text = "有"
        '
        'JalnorexLabel41
        '
        appearance1.BorderColor = System.Drawing.Color.Black
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.JalnorexLabel41.Appearance = appearance1
        Me.JalnorexLabel41.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel41.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel41.Location = New System.Drawing.Point(216, 61)
        Me.JalnorexLabel41.Name = "JalnorexLabel41"
        Me.JalnorexLabel41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel41.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel41.TabIndex = 1371
        '
        'JalnorexLabel19
        '
        appearance2.BorderColor = System.Drawing.Color.Black
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.JalnorexLabel19.Appearance = appearance2
        Me.JalnorexLabel19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel19.Location = New System.Drawing.Point(216, 32)
        Me.JalnorexLabel19.Name = "JalnorexLabel19"
        Me.JalnorexLabel19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel19.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel19.TabIndex = 1370
        '
        'JalnorexLabel51
        '
        appearance111.BorderColor = System.Drawing.Color.Black
        appearance111.TextHAlignAsString = "Center"
        appearance111.TextVAlignAsString = "Middle"
        Me.JalnorexLabel51.Appearance = appearance111
        Me.JalnorexLabel51.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel51.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel51.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel51.Location = New System.Drawing.Point(216, 119)
        Me.JalnorexLabel51.Name = "JalnorexLabel51"
        Me.JalnorexLabel51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel51.Size = New System.Drawing.Size(134, 30)
        Me.JalnorexLabel51.TabIndex = 1368
        '
        'lblBango36
        '
        appearance112.BorderColor = System.Drawing.Color.Black
        appearance112.TextHAlignAsString = "Center"
        appearance112.TextVAlignAsString = "Middle"
        Me.lblBango36.Appearance = appearance112
        Me.lblBango36.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango36.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango36.Location = New System.Drawing.Point(349, 321)
        Me.lblBango36.Name = "lblBango36"
        Me.lblBango36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango36.Size = New System.Drawing.Size(25, 30)
        Me.lblBango36.TabIndex = 1336
        Me.lblBango36.Text = "40"
        '
        'lblTokureikeisan
        '
        appearance131.BorderColor = System.Drawing.Color.Black
        appearance131.TextHAlignAsString = "Center"
        appearance131.TextVAlignAsString = "Middle"
        Me.lblTokureikeisan.Appearance = appearance131
        Me.lblTokureikeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureikeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokureikeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureikeisan.JustifyFull = True
        Me.lblTokureikeisan.JustifyPaddingLeft = 10
        Me.lblTokureikeisan.JustifyPaddingRight = 10
        Me.lblTokureikeisan.Location = New System.Drawing.Point(32, 321)
        Me.lblTokureikeisan.Name = "lblTokureikeisan"
        Me.lblTokureikeisan.Size = New System.Drawing.Size(185, 30)
        Me.lblTokureikeisan.TabIndex = 1334
        Me.lblTokureikeisan.Text = "特例計算適用(令57③)"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LinkOnLeft
        Me.JalnorexLine48.Location = New System.Drawing.Point(260, 298)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(89, 22)
        Me.JalnorexLine48.TabIndex = 1333
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLabel39
        '
        appearance132.BorderColor = System.Drawing.Color.Black
        appearance132.TextHAlignAsString = "Center"
        appearance132.TextVAlignAsString = "Middle"
        Me.JalnorexLabel39.Appearance = appearance132
        Me.JalnorexLabel39.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel39.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel39.Location = New System.Drawing.Point(349, 297)
        Me.JalnorexLabel39.Name = "JalnorexLabel39"
        Me.JalnorexLabel39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel39.Size = New System.Drawing.Size(25, 25)
        Me.JalnorexLabel39.TabIndex = 1332
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LinkOnTopAndBottom
        Me.JalnorexLine47.Location = New System.Drawing.Point(259, 297)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine47.TabIndex = 1331
        Me.JalnorexLine47.TabStop = False
        '
        'txtKazeiUriageTotal
        '
        Me.txtKazeiUriageTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageTotal.ClearAction = GrapeCity.Win.Input.ClearAction.FullClear
        Me.txtKazeiUriageTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageTotal.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiUriageTotal.Location = New System.Drawing.Point(98, 299)
        Me.txtKazeiUriageTotal.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageTotal.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKazeiUriageTotal.Name = "txtKazeiUriageTotal"
        Me.txtKazeiUriageTotal.ReadOnly = True
        Me.txtKazeiUriageTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageTotal.Size = New System.Drawing.Size(160, 21)
        Me.txtKazeiUriageTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageTotal.TabIndex = 15
        Me.txtKazeiUriageTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txtKazeiUriageTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriageTotal.Value = Nothing
        '
        'JalnorexLabel40
        '
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Right"
        appearance7.TextVAlignAsString = "Top"
        Me.JalnorexLabel40.Appearance = appearance7
        Me.JalnorexLabel40.BackColorInternal = System.Drawing.Color.LightGray
        Me.JalnorexLabel40.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel40.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel40.JustifyPaddingLeft = 10
        Me.JalnorexLabel40.JustifyPaddingRight = 10
        Me.JalnorexLabel40.Location = New System.Drawing.Point(96, 297)
        Me.JalnorexLabel40.Name = "JalnorexLabel40"
        Me.JalnorexLabel40.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLabel40.TabIndex = 1329
        '
        'lblKazeiUriageTotal
        '
        appearance8.BorderColor = System.Drawing.Color.Black
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageTotal.Appearance = appearance8
        Me.lblKazeiUriageTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriageTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageTotal.Location = New System.Drawing.Point(51, 297)
        Me.lblKazeiUriageTotal.Name = "lblKazeiUriageTotal"
        Me.lblKazeiUriageTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriageTotal.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriageTotal.TabIndex = 1328
        Me.lblKazeiUriageTotal.Text = "計"
        '
        'txt5shuWariai
        '
        Me.txt5shuWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt5shuWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt5shuWariai.ClearAction = GrapeCity.Win.Input.ClearAction.FullClear
        Me.txt5shuWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt5shuWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt5shuWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt5shuWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt5shuWariai.Location = New System.Drawing.Point(277, 275)
        Me.txt5shuWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txt5shuWariai.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txt5shuWariai.Name = "txt5shuWariai"
        Me.txt5shuWariai.ReadOnly = True
        Me.txt5shuWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt5shuWariai.Size = New System.Drawing.Size(56, 21)
        Me.txt5shuWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt5shuWariai.TabIndex = 20
        Me.txt5shuWariai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txt5shuWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt5shuWariai.Value = Nothing
        '
        'lblBango35
        '
        appearance9.BorderColor = System.Drawing.Color.Black
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblBango35.Appearance = appearance9
        Me.lblBango35.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango35.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango35.Location = New System.Drawing.Point(349, 273)
        Me.lblBango35.Name = "lblBango35"
        Me.lblBango35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango35.Size = New System.Drawing.Size(25, 25)
        Me.lblBango35.TabIndex = 1326
        Me.lblBango35.Text = "42"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LinkOnTopAndBottom
        Me.JalnorexLine46.Location = New System.Drawing.Point(259, 273)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine46.TabIndex = 1325
        Me.JalnorexLine46.TabStop = False
        '
        'txt5shuUriage
        '
        Me.txt5shuUriage.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt5shuUriage.ClearAction = GrapeCity.Win.Input.ClearAction.FullClear
        Me.txt5shuUriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt5shuUriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt5shuUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt5shuUriage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt5shuUriage.Location = New System.Drawing.Point(98, 275)
        Me.txt5shuUriage.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt5shuUriage.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txt5shuUriage.Name = "txt5shuUriage"
        Me.txt5shuUriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt5shuUriage.Size = New System.Drawing.Size(160, 21)
        Me.txt5shuUriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt5shuUriage.TabIndex = 14
        Me.txt5shuUriage.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txt5shuUriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt5shuUriage.Value = Nothing
        '
        'JalnorexLabel37
        '
        appearance10.BorderColor = System.Drawing.Color.Black
        appearance10.TextHAlignAsString = "Right"
        appearance10.TextVAlignAsString = "Top"
        Me.JalnorexLabel37.Appearance = appearance10
        Me.JalnorexLabel37.BackColorInternal = System.Drawing.Color.LightGray
        Me.JalnorexLabel37.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel37.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel37.JustifyPaddingLeft = 10
        Me.JalnorexLabel37.JustifyPaddingRight = 10
        Me.JalnorexLabel37.Location = New System.Drawing.Point(96, 273)
        Me.JalnorexLabel37.Name = "JalnorexLabel37"
        Me.JalnorexLabel37.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLabel37.TabIndex = 1323
        '
        'lbl5shu
        '
        appearance11.BorderColor = System.Drawing.Color.Black
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lbl5shu.Appearance = appearance11
        Me.lbl5shu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl5shu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl5shu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl5shu.Location = New System.Drawing.Point(51, 273)
        Me.lbl5shu.Name = "lbl5shu"
        Me.lbl5shu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl5shu.Size = New System.Drawing.Size(46, 25)
        Me.lbl5shu.TabIndex = 1322
        Me.lbl5shu.Text = "第5種"
        '
        'txt4shuWariai
        '
        Me.txt4shuWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt4shuWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4shuWariai.ClearAction = GrapeCity.Win.Input.ClearAction.FullClear
        Me.txt4shuWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt4shuWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt4shuWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4shuWariai.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0", "")
        Me.txt4shuWariai.Location = New System.Drawing.Point(277, 251)
        Me.txt4shuWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txt4shuWariai.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txt4shuWariai.Name = "txt4shuWariai"
        Me.txt4shuWariai.ReadOnly = True
        Me.txt4shuWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt4shuWariai.Size = New System.Drawing.Size(56, 21)
        Me.txt4shuWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt4shuWariai.TabIndex = 19
        Me.txt4shuWariai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txt4shuWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt4shuWariai.Value = Nothing
        '
        'lblBango34
        '
        appearance12.BorderColor = System.Drawing.Color.Black
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblBango34.Appearance = appearance12
        Me.lblBango34.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango34.Location = New System.Drawing.Point(349, 249)
        Me.lblBango34.Name = "lblBango34"
        Me.lblBango34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango34.Size = New System.Drawing.Size(25, 25)
        Me.lblBango34.TabIndex = 1320
        Me.lblBango34.Text = "39"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LinkOnTopAndBottom
        Me.JalnorexLine45.Location = New System.Drawing.Point(259, 249)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine45.TabIndex = 1319
        Me.JalnorexLine45.TabStop = False
        '
        'txt4shuUriage
        '
        Me.txt4shuUriage.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4shuUriage.ClearAction = GrapeCity.Win.Input.ClearAction.FullClear
        Me.txt4shuUriage.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt4shuUriage.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt4shuUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4shuUriage.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt4shuUriage.Location = New System.Drawing.Point(98, 251)
        Me.txt4shuUriage.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt4shuUriage.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txt4shuUriage.Name = "txt4shuUriage"
        Me.txt4shuUriage.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt4shuUriage.Size = New System.Drawing.Size(160, 21)
        Me.txt4shuUriage.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt4shuUriage.TabIndex = 13
        Me.txt4shuUriage.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Trailing
        Me.txt4shuUriage.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt4shuUriage.Value = Nothing
        '
        'JalnorexLabel33
        '
        appearance101.BorderColor = System.Drawing.Color.Black
        appearance101.TextHAlignAsString = "Right"
        appearance101.TextVAlignAsString = "Top"
        Me.JalnorexLabel33.Appearance = appearance101
        Me.JalnorexLabel33.BackColorInternal = System.Drawing.Color.LightGray
        Me.JalnorexLabel33.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel33.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel33.JustifyPaddingLeft = 10
        Me.JalnorexLabel33.JustifyPaddingRight = 10
        Me.JalnorexLabel33.Location = New System.Drawing.Point(96, 249)
        Me.JalnorexLabel33.Name = "JalnorexLabel33"
        Me.JalnorexLabel33.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLabel33.TabIndex = 1317
        '
        'lbl4shu
        '
        appearance102.BorderColor = System.Drawing.Color.Black
        appearance102.TextHAlignAsString = "Center"
        appearance102.TextVAlignAsString = "Middle"
        Me.lbl4shu.Appearance = appearance102
        Me.lbl4shu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl4shu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl4shu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4shu.Location = New System.Drawing.Point(51, 249)
        Me.lbl4shu.Name = "lbl4shu"
        Me.lbl4shu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl4shu.Size = New System.Drawing.Size(46, 25)
        Me.lbl4shu.TabIndex = 1316
        Me.lbl4shu.Text = "第4種"
        '
        'txt3shuWariai
        '
        Me.txt3shuWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt3shuWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3shuWariai.ClearAction = GrapeCity.Win.Input.ClearAction.FullClear
    End Sub
End Class
