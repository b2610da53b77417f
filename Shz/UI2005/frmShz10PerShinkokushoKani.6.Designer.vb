Partial Class frmShz10PerShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'chkKojiShinkoKijunYuko
        '
        Me.chkKojiShinkoKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojiShinkoKijunYuko.TabIndex = 4
        Me.chkKojiShinkoKijunYuko.Text = "有"
        '
        'chkKojiShinkoKijunMuko
        '
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance71.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance71.FontData.SizeInPoints = 11.0!
        Appearance71.TextHAlignAsString = "Right"
        Appearance71.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunMuko.Appearance = Appearance71
        Me.chkKojiShinkoKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunMuko.Location = New System.Drawing.Point(78, 3)
        Me.chkKojiShinkoKijunMuko.Name = "chkKojiShinkoKijunMuko"
        Me.chkKojiShinkoKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojiShinkoKijunMuko.TabIndex = 5
        Me.chkKojiShinkoKijunMuko.Text = "無"
        '
        'pnlTokurei
        '
        Me.pnlTokurei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTokurei.Controls.Add(Me.chkTokureiYuko)
        Me.pnlTokurei.Controls.Add(Me.chkTokureiMuko)
        Me.pnlTokurei.Location = New System.Drawing.Point(217, 120)
        Me.pnlTokurei.Name = "pnlTokurei"
        Me.pnlTokurei.Size = New System.Drawing.Size(132, 28)
        Me.pnlTokurei.TabIndex = 4
        '
        'chkTokureiYuko
        '
        Appearance79.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance79.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance79.FontData.SizeInPoints = 11.0!
        Appearance79.TextHAlignAsString = "Right"
        Appearance79.TextVAlignAsString = "Middle"
        Me.chkTokureiYuko.Appearance = Appearance79
        Me.chkTokureiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiYuko.Location = New System.Drawing.Point(11, 3)
        Me.chkTokureiYuko.Name = "chkTokureiYuko"
        Me.chkTokureiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureiYuko.TabIndex = 8
        Me.chkTokureiYuko.Text = "有"
        '
        'chkTokureiMuko
        '
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance72.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance72.FontData.SizeInPoints = 11.0!
        Appearance72.TextHAlignAsString = "Right"
        Appearance72.TextVAlignAsString = "Middle"
        Me.chkTokureiMuko.Appearance = Appearance72
        Me.chkTokureiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiMuko.Location = New System.Drawing.Point(78, 3)
        Me.chkTokureiMuko.Name = "chkTokureiMuko"
        Me.chkTokureiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureiMuko.TabIndex = 9
        Me.chkTokureiMuko.Text = "無"
        '
        'pnlGenkinShugi
        '
        Me.pnlGenkinShugi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlGenkinShugi.Controls.Add(Me.chkGenkinShugiYuko)
        Me.pnlGenkinShugi.Controls.Add(Me.chkGenkinShugiMuko)
        Me.pnlGenkinShugi.Location = New System.Drawing.Point(217, 91)
        Me.pnlGenkinShugi.Name = "pnlGenkinShugi"
        Me.pnlGenkinShugi.Size = New System.Drawing.Size(132, 28)
        Me.pnlGenkinShugi.TabIndex = 3
        '
        'chkGenkinShugiYuko
        '
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance74.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance74.FontData.SizeInPoints = 11.0!
        Appearance74.TextHAlignAsString = "Right"
        Appearance74.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiYuko.Appearance = Appearance74
        Me.chkGenkinShugiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiYuko.Location = New System.Drawing.Point(11, 3)
        Me.chkGenkinShugiYuko.Name = "chkGenkinShugiYuko"
        Me.chkGenkinShugiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinShugiYuko.TabIndex = 6
        Me.chkGenkinShugiYuko.Text = "有"
        '
        'chkGenkinShugiMuko
        '
        Appearance77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance77.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance77.FontData.SizeInPoints = 11.0!
        Appearance77.TextHAlignAsString = "Right"
        Appearance77.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiMuko.Appearance = Appearance77
        Me.chkGenkinShugiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.Location = New System.Drawing.Point(78, 3)
        Me.chkGenkinShugiMuko.Name = "chkGenkinShugiMuko"
        Me.chkGenkinShugiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinShugiMuko.TabIndex = 7
        Me.chkGenkinShugiMuko.Text = "無"
        '
        'pnlNobebaraiKijun
        '
        Me.pnlNobebaraiKijun.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlNobebaraiKijun.Controls.Add(Me.chkNobebaraiKijunYuko)
        Me.pnlNobebaraiKijun.Controls.Add(Me.chkNobebaraiKijunMuko)
        Me.pnlNobebaraiKijun.Location = New System.Drawing.Point(217, 33)
        Me.pnlNobebaraiKijun.Name = "pnlNobebaraiKijun"
        Me.pnlNobebaraiKijun.Size = New System.Drawing.Size(132, 28)
        Me.pnlNobebaraiKijun.TabIndex = 1
        '
        'chkNobebaraiKijunYuko
        '
        Appearance76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance76.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance76.FontData.SizeInPoints = 11.0!
        Appearance76.TextHAlignAsString = "Right"
        Appearance76.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunYuko.Appearance = Appearance76
        Me.chkNobebaraiKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.Location = New System.Drawing.Point(11, 3)
        Me.chkNobebaraiKijunYuko.Name = "chkNobebaraiKijunYuko"
        Me.chkNobebaraiKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunYuko.TabIndex = 2
        Me.chkNobebaraiKijunYuko.Text = "有"
        '
        'chkNobebaraiKijunMuko
        '
        Appearance75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance75.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance75.FontData.SizeInPoints = 11.0!
        Appearance75.TextHAlignAsString = "Right"
        Appearance75.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunMuko.Appearance = Appearance75
        Me.chkNobebaraiKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.Location = New System.Drawing.Point(78, 3)
        Me.chkNobebaraiKijunMuko.Name = "chkNobebaraiKijunMuko"
        Me.chkNobebaraiKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunMuko.TabIndex = 3
        Me.chkNobebaraiKijunMuko.Text = "無"
        '
        'pnlKappuKijun
        '
        Me.pnlKappuKijun.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKappuKijun.Controls.Add(Me.chkKappuKijunYuko)
        Me.pnlKappuKijun.Controls.Add(Me.chkKappuKijunMuko)
        Me.pnlKappuKijun.Location = New System.Drawing.Point(217, 4)
        Me.pnlKappuKijun.Name = "pnlKappuKijun"
        Me.pnlKappuKijun.Size = New System.Drawing.Size(132, 28)
        Me.pnlKappuKijun.TabIndex = 0
        '
        'chkKappuKijunYuko
        '
        Appearance73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance73.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance73.FontData.SizeInPoints = 11.0!
        Appearance73.TextHAlignAsString = "Right"
        Appearance73.TextVAlignAsString = "Middle"
        Me.chkKappuKijunYuko.Appearance = Appearance73
        Me.chkKappuKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunYuko.Location = New System.Drawing.Point(11, 3)
        Me.chkKappuKijunYuko.Name = "chkKappuKijunYuko"
        Me.chkKappuKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKappuKijunYuko.TabIndex = 0
        Me.chkKappuKijunYuko.Text = "有"
        '
        'chkKappuKijunMuko
        '
        Appearance78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance78.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance78.FontData.SizeInPoints = 11.0!
        Appearance78.TextHAlignAsString = "Right"
        Appearance78.TextVAlignAsString = "Middle"
        Me.chkKappuKijunMuko.Appearance = Appearance78
        Me.chkKappuKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKappuKijunMuko.Location = New System.Drawing.Point(78, 3)
        Me.chkKappuKijunMuko.Name = "chkKappuKijunMuko"
        Me.chkKappuKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKappuKijunMuko.TabIndex = 1
        Me.chkKappuKijunMuko.Text = "無"
        '
        'lblTokureiMuko
        '
        Appearance41.BorderColor = System.Drawing.Color.Black
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblTokureiMuko.Appearance = Appearance41
        Me.lblTokureiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiMuko.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokureiMuko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiMuko.Location = New System.Drawing.Point(318, 321)
        Me.lblTokureiMuko.Name = "lblTokureiMuko"
        Me.lblTokureiMuko.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokureiMuko.Size = New System.Drawing.Size(32, 30)
        Me.lblTokureiMuko.TabIndex = 1485
        Me.lblTokureiMuko.Text = "無"
        '
        'lblTokureiYuko
        '
        Appearance51.BorderColor = System.Drawing.Color.Black
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblTokureiYuko.Appearance = Appearance51
        Me.lblTokureiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiYuko.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokureiYuko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiYuko.Location = New System.Drawing.Point(252, 321)
        Me.lblTokureiYuko.Name = "lblTokureiYuko"
        Me.lblTokureiYuko.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokureiYuko.Size = New System.Drawing.Size(31, 30)
        Me.lblTokureiYuko.TabIndex = 1484
        Me.lblTokureiYuko.Text = "有"
        '
        'txtKazeiUriage6Rate
        '
        Me.txtKazeiUriage6Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage6Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage6Rate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage6Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage6Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage6Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage6Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage6Rate.Location = New System.Drawing.Point(277, 299)
        Me.txtKazeiUriage6Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage6Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage6Rate.Name = "txtKazeiUriage6Rate"
        Me.txtKazeiUriage6Rate.ReadOnly = True
        Me.txtKazeiUriage6Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage6Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage6Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage6Rate.TabIndex = 21
        Me.txtKazeiUriage6Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage6Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriage6Rate.Value = Nothing
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangles
        Me.JalnorexLine70.Location = New System.Drawing.Point(5, 350)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(345, 162)
        Me.JalnorexLine70.TabIndex = 1483
        Me.JalnorexLine70.TabStop = False
        '
        'lblTokurei2
        '
        Appearance81.TextVAlignAsString = "Top"
        Me.lblTokurei2.Appearance = Appearance81
        Me.lblTokurei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei2.JustifyFull = True
        Me.lblTokurei2.JustifyPaddingLeft = 10
        Me.lblTokurei2.JustifyPaddingRight = 10
        Me.lblTokurei2.Location = New System.Drawing.Point(31, 134)
        Me.lblTokurei2.Name = "lblTokurei2"
        Me.lblTokurei2.Size = New System.Drawing.Size(185, 14)
        Me.lblTokurei2.TabIndex = 1467
        Me.lblTokurei2.Text = "税額の計算の特例の適用"
        '
        'lblBango37
        '
        Appearance21.BorderColor = System.Drawing.Color.Black
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblBango37.Appearance = Appearance21
        Me.lblBango37.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango37.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango37.Location = New System.Drawing.Point(349, 321)
        Me.lblBango37.Name = "lblBango37"
        Me.lblBango37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango37.Size = New System.Drawing.Size(25, 30)
        Me.lblBango37.TabIndex = 1336
        Me.lblBango37.Text = "40"
        '
        'lblTokurei1
        '
        Appearance82.TextVAlignAsString = "Bottom"
        Me.lblTokurei1.Appearance = Appearance82
        Me.lblTokurei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei1.JustifyFull = True
        Me.lblTokurei1.JustifyPaddingLeft = 10
        Me.lblTokurei1.JustifyPaddingRight = 10
        Me.lblTokurei1.Location = New System.Drawing.Point(31, 121)
        Me.lblTokurei1.Name = "lblTokurei1"
        Me.lblTokurei1.Size = New System.Drawing.Size(185, 14)
        Me.lblTokurei1.TabIndex = 1215
        Me.lblTokurei1.Text = "課税標準額に対する消費"
        '
        'lblBangoSpace3
        '
        Appearance83.BorderColor = System.Drawing.Color.Black
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblBangoSpace3.Appearance = Appearance83
        Me.lblBangoSpace3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBangoSpace3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBangoSpace3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBangoSpace3.Location = New System.Drawing.Point(349, 349)
        Me.lblBangoSpace3.Name = "lblBangoSpace3"
        Me.lblBangoSpace3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBangoSpace3.Size = New System.Drawing.Size(25, 350)
        Me.lblBangoSpace3.TabIndex = 1248
        '
        'cboBankName
        '
        Me.cboBankName.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.cboBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.cboBankName.HighlightText = GrapeCity.Win.Input.HighlightText.All
        Me.cboBankName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboBankName.Location = New System.Drawing.Point(34, 514)
        Me.cboBankName.MaxLength = 100
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboBankName.Size = New System.Drawing.Size(180, 20)
        Me.cboBankName.TabIndex = 24
        Me.cboBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboBankName.Value = ""
        '
        'lblYubinkyokuName1
        '
        Appearance84.BorderColor = System.Drawing.Color.Black
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName1.Appearance = Appearance84
        Me.lblYubinkyokuName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYubinkyokuName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName1.JustifyFull = True
        Me.lblYubinkyokuName1.JustifyPaddingLeft = 10
        Me.lblYubinkyokuName1.JustifyPaddingRight = 10
        Me.lblYubinkyokuName1.Location = New System.Drawing.Point(30, 619)
        Me.lblYubinkyokuName1.Name = "lblYubinkyokuName1"
        Me.lblYubinkyokuName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYubinkyokuName1.Size = New System.Drawing.Size(117, 28)
        Me.lblYubinkyokuName1.TabIndex = 1396
        Me.lblYubinkyokuName1.Text = "郵便局名等"
        '
        'lblYokinNo1
        '
        Appearance85.BorderColor = System.Drawing.Color.Black
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Bottom"
        Me.lblYokinNo1.Appearance = Appearance85
        Me.lblYokinNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinNo1.Location = New System.Drawing.Point(30, 591)
        Me.lblYokinNo1.Name = "lblYokinNo1"
        Me.lblYokinNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYokinNo1.Size = New System.Drawing.Size(117, 29)
        Me.lblYokinNo1.TabIndex = 1289
        Me.lblYokinNo1.Text = "ゆうちょ銀行の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貯金記号番号"
        '
        'cboYokinName
        '
        Me.cboYokinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.cboYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboYokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboYokinName.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "納税準備", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貯蓄", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboYokinName.Location = New System.Drawing.Point(34, 566)
        Me.cboYokinName.MaxLength = 8
        Me.cboYokinName.MenuCenterEnabled = True
        Me.cboYokinName.MenuLeftEnabled = True
        Me.cboYokinName.MenuRightEnabled = True
        Me.cboYokinName.Name = "cboYokinName"
        Me.cboYokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboYokinName.Size = New System.Drawing.Size(81, 21)
        Me.cboYokinName.TabIndex = 28
        Me.cboYokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboYokinName.Value = ""
        '
        'lblYokinName
        '
        Appearance86.BorderColor = System.Drawing.Color.Black
        Appearance86.TextHAlignAsString = "Right"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblYokinName.Appearance = Appearance86
        Me.lblYokinName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinName.JustifyPaddingLeft = 8
        Me.lblYokinName.JustifyPaddingRight = 8
        Me.lblYokinName.Location = New System.Drawing.Point(30, 560)
        Me.lblYokinName.Name = "lblYokinName"
        Me.lblYokinName.Size = New System.Drawing.Size(117, 32)
        Me.lblYokinName.TabIndex = 1279
        Me.lblYokinName.Text = "預金"
        '
        'txtShitenName
        '
        Me.txtShitenName.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShitenName.Location = New System.Drawing.Point(34, 537)
        Me.txtShitenName.MaxLength = 12
        Me.txtShitenName.Name = "txtShitenName"
        Me.txtShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShitenName.Size = New System.Drawing.Size(89, 21)
        Me.txtShitenName.TabIndex = 26
        Me.txtShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboShitenKbn
        '
        Me.cboShitenKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.cboShitenKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShitenKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShitenKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShitenKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本店", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支店", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出張所", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本所", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支所", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "上記以外", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShitenKbn.Location = New System.Drawing.Point(134, 537)
        Me.cboShitenKbn.MenuCenterEnabled = True
        Me.cboShitenKbn.MenuLeftEnabled = True
        Me.cboShitenKbn.MenuRightEnabled = True
        Me.cboShitenKbn.Name = "cboShitenKbn"
        Me.cboShitenKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboShitenKbn.Size = New System.Drawing.Size(80, 21)
        Me.cboShitenKbn.TabIndex = 27
        Me.cboShitenKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShitenKbn.Value = ""
        '
        'cboBankKbn
        '
        Me.cboBankKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.cboBankKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBankKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboBankKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboBankKbn.Location = New System.Drawing.Point(225, 514)
        Me.cboBankKbn.MenuCenterEnabled = True
        Me.cboBankKbn.MenuLeftEnabled = True
        Me.cboBankKbn.MenuRightEnabled = True
        Me.cboBankKbn.Name = "cboBankKbn"
        Me.cboBankKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboBankKbn.Size = New System.Drawing.Size(49, 21)
        Me.cboBankKbn.TabIndex = 25
        Me.cboBankKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboBankKbn.Value = ""
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangles
        Me.JalnorexLine25.Location = New System.Drawing.Point(30, 511)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(320, 50)
        Me.JalnorexLine25.TabIndex = 1278
        Me.JalnorexLine25.TabStop = False
        '
        'txtKazeiUriage5Kingaku
        '
        Me.txtKazeiUriage5Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage5Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage5Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage5Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage5Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage5Kingaku.Location = New System.Drawing.Point(103, 275)
        Me.txtKazeiUriage5Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage5Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage5Kingaku.Name = "txtKazeiUriage5Kingaku"
        Me.txtKazeiUriage5Kingaku.ReadOnly = True
        Me.txtKazeiUriage5Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage5Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage5Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Kingaku.TabIndex = 14
        Me.txtKazeiUriage5Kingaku.Value = Nothing
        '
        'lblSenYen5
        '
        Appearance87.BorderColor = System.Drawing.Color.Black
        Appearance87.TextHAlignAsString = "Right"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblSenYen5.Appearance = Appearance87
        Me.lblSenYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSenYen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen5.JustifyPaddingLeft = 10
        Me.lblSenYen5.JustifyPaddingRight = 10
        Me.lblSenYen5.Location = New System.Drawing.Point(96, 273)
        Me.lblSenYen5.Name = "lblSenYen5"
        Me.lblSenYen5.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen5.TabIndex = 1421
        Me.lblSenYen5.Text = "千円"
        '
        'txtKazeiUriage4Kingaku
        '
        Me.txtKazeiUriage4Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage4Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage4Kingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiUriage4Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage4Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage4Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage4Kingaku.Location = New System.Drawing.Point(103, 251)
    End Sub

End Class
