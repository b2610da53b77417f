Partial Public Class frmShzVR051ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblChukanShinkokuKikan3
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan3.Appearance = appearance1
        Me.lblChukanShinkokuKikan3.AutoSize = True
        Me.lblChukanShinkokuKikan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan3.Location = New System.Drawing.Point(512, 55)
        Me.lblChukanShinkokuKikan3.Name = "lblChukanShinkokuKikan3"
        Me.lblChukanShinkokuKikan3.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan3.TabIndex = 883
        Me.lblChukanShinkokuKikan3.Text = "対象期間"
        '
        'lblChukanShinkokuKikan2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan2.Appearance = appearance2
        Me.lblChukanShinkokuKikan2.AutoSize = True
        Me.lblChukanShinkokuKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan2.Location = New System.Drawing.Point(512, 32)
        Me.lblChukanShinkokuKikan2.Name = "lblChukanShinkokuKikan2"
        Me.lblChukanShinkokuKikan2.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan2.TabIndex = 882
        Me.lblChukanShinkokuKikan2.Text = "の場合の"
        '
        'lblChukanShinkokuKikan1
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan1.Appearance = appearance3
        Me.lblChukanShinkokuKikan1.AutoSize = True
        Me.lblChukanShinkokuKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan1.Location = New System.Drawing.Point(512, 8)
        Me.lblChukanShinkokuKikan1.Name = "lblChukanShinkokuKikan1"
        Me.lblChukanShinkokuKikan1.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan1.TabIndex = 881
        Me.lblChukanShinkokuKikan1.Text = "中間申告"
        '
        'lblToChukanShinkokuKikan
        '
        Me.lblToChukanShinkokuKikan.AutoSize = True
        Me.lblToChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToChukanShinkokuKikan.Location = New System.Drawing.Point(600, 55)
        Me.lblToChukanShinkokuKikan.Name = "lblToChukanShinkokuKikan"
        Me.lblToChukanShinkokuKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblToChukanShinkokuKikan.TabIndex = 880
        Me.lblToChukanShinkokuKikan.Text = "至"
        '
        'lblFromChukanShinkokuKikan
        '
        Me.lblFromChukanShinkokuKikan.AutoSize = True
        Me.lblFromChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromChukanShinkokuKikan.Location = New System.Drawing.Point(600, 8)
        Me.lblFromChukanShinkokuKikan.Name = "lblFromChukanShinkokuKikan"
        Me.lblFromChukanShinkokuKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblFromChukanShinkokuKikan.TabIndex = 879
        Me.lblFromChukanShinkokuKikan.Text = "自"
        '
        'lblToKazeiKikan
        '
        Me.lblToKazeiKikan.AutoSize = True
        Me.lblToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToKazeiKikan.Location = New System.Drawing.Point(8, 55)
        Me.lblToKazeiKikan.Name = "lblToKazeiKikan"
        Me.lblToKazeiKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblToKazeiKikan.TabIndex = 820
        Me.lblToKazeiKikan.Text = "至"
        '
        'lblFromKazeiKikan
        '
        Me.lblFromKazeiKikan.AutoSize = True
        Me.lblFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromKazeiKikan.Location = New System.Drawing.Point(8, 8)
        Me.lblFromKazeiKikan.Name = "lblFromKazeiKikan"
        Me.lblFromKazeiKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblFromKazeiKikan.TabIndex = 10
        Me.lblFromKazeiKikan.Text = "自"
        '
        'lblShinkokushoTitle1
        '
        appearance4.BorderColor = System.Drawing.SystemColors.Control
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Bottom"
        Me.lblShinkokushoTitle1.Appearance = appearance4
        Me.lblShinkokushoTitle1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShinkokushoTitle1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoTitle1.JustifyFull = True
        Me.lblShinkokushoTitle1.JustifyPaddingLeft = 1
        Me.lblShinkokushoTitle1.JustifyPaddingRight = 1
        Me.lblShinkokushoTitle1.Location = New System.Drawing.Point(253, 20)
        Me.lblShinkokushoTitle1.Name = "lblShinkokushoTitle1"
        Me.lblShinkokushoTitle1.Size = New System.Drawing.Size(226, 17)
        Me.lblShinkokushoTitle1.TabIndex = 885
        Me.lblShinkokushoTitle1.Text = "課税期間分の消費税及び地方"
        '
        'lblShinkokushoTitle2
        '
        appearance5.BorderColor = System.Drawing.SystemColors.Control
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Top"
        Me.lblShinkokushoTitle2.Appearance = appearance5
        Me.lblShinkokushoTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShinkokushoTitle2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoTitle2.JustifyPaddingLeft = 10
        Me.lblShinkokushoTitle2.JustifyPaddingRight = 10
        Me.lblShinkokushoTitle2.Location = New System.Drawing.Point(253, 40)
        Me.lblShinkokushoTitle2.Name = "lblShinkokushoTitle2"
        Me.lblShinkokushoTitle2.Size = New System.Drawing.Size(226, 17)
        Me.lblShinkokushoTitle2.TabIndex = 886
        Me.lblShinkokushoTitle2.Text = "消費税の(　　　　　　)申告書"
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.JalnorexLine106)
        Me.pnlRight.Controls.Add(Me.JalnorexLine107)
        Me.pnlRight.Controls.Add(Me.JalnorexLine108)
        Me.pnlRight.Controls.Add(Me.JalnorexLine109)
        Me.pnlRight.Controls.Add(Me.JalnorexLine110)
        Me.pnlRight.Controls.Add(Me.JalnorexLine111)
        Me.pnlRight.Controls.Add(Me.JalnorexLine103)
        Me.pnlRight.Controls.Add(Me.JalnorexLine91)
        Me.pnlRight.Controls.Add(Me.JalnorexLine99)
        Me.pnlRight.Controls.Add(Me.JalnorexLine87)
        Me.pnlRight.Controls.Add(Me.chkNiwaritokureiKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine57)
        Me.pnlRight.Controls.Add(Me.lblKozaDoiKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine58)
        Me.pnlRight.Controls.Add(Me.chkKozaDoiKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine83)
        Me.pnlRight.Controls.Add(Me.JalnorexLine63)
        Me.pnlRight.Controls.Add(Me.JalnorexLine64)
        Me.pnlRight.Controls.Add(Me.JalnorexLine54)
        Me.pnlRight.Controls.Add(Me.pnlKojiShinkoKijun)
        Me.pnlRight.Controls.Add(Me.pnlTokurei)
        Me.pnlRight.Controls.Add(Me.pnlGenkinShugi)
        Me.pnlRight.Controls.Add(Me.lblHaifun)
        Me.pnlRight.Controls.Add(Me.lblYokinNo1)
        Me.pnlRight.Controls.Add(Me.txtYokinNo1)
        Me.pnlRight.Controls.Add(Me.pnlNobebaraiKijun)
        Me.pnlRight.Controls.Add(Me.txtYokinNo2)
        Me.pnlRight.Controls.Add(Me.pnlKappuKijun)
        Me.pnlRight.Controls.Add(Me.lblYokinNo2)
        Me.pnlRight.Controls.Add(Me.lblTokureiMuko)
        Me.pnlRight.Controls.Add(Me.lblTokureiYuko)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage6Rate)
        Me.pnlRight.Controls.Add(Me.JalnorexLine70)
        Me.pnlRight.Controls.Add(Me.lblTokurei2)
        Me.pnlRight.Controls.Add(Me.lblTokurei1)
        Me.pnlRight.Controls.Add(Me.cboBankName)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName1)
        Me.pnlRight.Controls.Add(Me.cboYokinName)
        Me.pnlRight.Controls.Add(Me.lblYokinName)
        Me.pnlRight.Controls.Add(Me.txtShitenName)
        Me.pnlRight.Controls.Add(Me.cboShitenKbn)
        Me.pnlRight.Controls.Add(Me.cboBankKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine25)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage5Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen5)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage4Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen4)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage3Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen3)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage2Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen2)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage6Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen6)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage1Kingaku)
        Me.pnlRight.Controls.Add(Me.lblSenYen1)
        Me.pnlRight.Controls.Add(Me.txtKozaBango)
        Me.pnlRight.Controls.Add(Me.JalnorexLine65)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu2)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu1)
        Me.pnlRight.Controls.Add(Me.lblKampuKinyu3)
        Me.pnlRight.Controls.Add(Me.txtYubinkyokuName)
        Me.pnlRight.Controls.Add(Me.lblYubinkyokuName2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine60)
        Me.pnlRight.Controls.Add(Me.JalnorexLine59)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun2)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun2)
        Me.pnlRight.Controls.Add(Me.lblTokureitekiyo1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine48)
        Me.pnlRight.Controls.Add(Me.JalnorexLine47)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage6Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage5Rate)
        Me.pnlRight.Controls.Add(Me.JalnorexLine46)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage5Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage4Rate)
        Me.pnlRight.Controls.Add(Me.JalnorexLine45)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage4Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage3Rate)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage3Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage2Rate)
        Me.pnlRight.Controls.Add(Me.JalnorexLine28)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage2Kingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiUriage1Rate)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriage1Kingaku)
        Me.pnlRight.Controls.Add(Me.lblUriageWariai)
        Me.pnlRight.Controls.Add(Me.lblTani)
        Me.pnlRight.Controls.Add(Me.lblKazeiUriagedaka)
        Me.pnlRight.Controls.Add(Me.lblKbn)
        Me.pnlRight.Controls.Add(Me.lblJigyoKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine26)
        Me.pnlRight.Controls.Add(Me.lblKozaBango)
        Me.pnlRight.Controls.Add(Me.lblSankoJiko)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi2)
        Me.pnlRight.Controls.Add(Me.lblFukijiko)
        Me.pnlRight.Controls.Add(Me.lblGenkinShugi1)
        Me.pnlRight.Controls.Add(Me.lblKojiShinkoKijun1)
        Me.pnlRight.Controls.Add(Me.lblNobebaraiKijun1)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun1)
        Me.pnlRight.Controls.Add(Me.lblKappuKijun2)
        Me.pnlRight.Controls.Add(Me.lblTokurei3)
        Me.pnlRight.Controls.Add(Me.chkTokureitekiyoMuko)
        Me.pnlRight.Controls.Add(Me.chkTokureitekiyoYuko)
        Me.pnlRight.Controls.Add(Me.lblTokureitekiyo2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine32)
        Me.pnlRight.Location = New System.Drawing.Point(432, 527)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(382, 705)
        Me.pnlRight.TabIndex = 9
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine106.Location = New System.Drawing.Point(349, 177)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(1, 214)
        Me.JalnorexLine106.TabIndex = 1832
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine107.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine107.Location = New System.Drawing.Point(345, 148)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine107.TabIndex = 1845
        Me.JalnorexLine107.TabStop = False
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine108.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine108.Location = New System.Drawing.Point(345, 119)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine108.TabIndex = 1844
        Me.JalnorexLine108.TabStop = False
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine109.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine109.Location = New System.Drawing.Point(345, 90)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine109.TabIndex = 1843
        Me.JalnorexLine109.TabStop = False
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine110.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine110.Location = New System.Drawing.Point(345, 61)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine110.TabIndex = 1842
        Me.JalnorexLine110.TabStop = False
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine111.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine111.Location = New System.Drawing.Point(345, 32)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine111.TabIndex = 1841
        Me.JalnorexLine111.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine103.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine103.Location = New System.Drawing.Point(346, 3)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(29, 1)
        Me.JalnorexLine103.TabIndex = 1835
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.Location = New System.Drawing.Point(5, 698)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(370, 1)
        Me.JalnorexLine91.TabIndex = 1498
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine99.Location = New System.Drawing.Point(373, 2)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 698)
        Me.JalnorexLine99.TabIndex = 1497
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine87.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine87.Location = New System.Drawing.Point(30, 350)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine87.TabIndex = 1496
        Me.JalnorexLine87.TabStop = False
        '
        'chkNiwaritokureiKbn
        '
        appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance10.FontData.SizeInPoints = 11.0!
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.chkNiwaritokureiKbn.Appearance = appearance10
        Me.chkNiwaritokureiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNiwaritokureiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNiwaritokureiKbn.Location = New System.Drawing.Point(11, 351)
        Me.chkNiwaritokureiKbn.Name = "chkNiwaritokureiKbn"
        Me.chkNiwaritokureiKbn.Size = New System.Drawing.Size(309, 27)
        Me.chkNiwaritokureiKbn.TabIndex = 24
        Me.chkNiwaritokureiKbn.Text = "税額控除に係る経過措置の適用（２割特例）"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxRound
        Me.JalnorexLine57.Location = New System.Drawing.Point(5, 349)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(370, 31)
        Me.JalnorexLine57.TabIndex = 1492
        Me.JalnorexLine57.TabStop = False
        '
        'lblKozaDoiKbn
        '
        appearance11.TextHAlignAsString = "Left"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKozaDoiKbn.Appearance = appearance11
        Me.lblKozaDoiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaDoiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKozaDoiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaDoiKbn.Location = New System.Drawing.Point(54, 671)
        Me.lblKozaDoiKbn.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.lblKozaDoiKbn.Name = "lblKozaDoiKbn"
        Me.lblKozaDoiKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKozaDoiKbn.Size = New System.Drawing.Size(289, 26)
        Me.lblKozaDoiKbn.TabIndex = 1490
        Me.lblKozaDoiKbn.Text = "※公金受取口座に登録済みの口座を利用します。  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 「還付を受けようとする金融機関」は出力しません。"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(37, 646)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 54)
        Me.JalnorexLine58.TabIndex = 1488
        Me.JalnorexLine58.TabStop = False
        '
        'chkKozaDoiKbn
        '
        appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance14.FontData.SizeInPoints = 11.0!
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.chkKozaDoiKbn.Appearance = appearance14
        Me.chkKozaDoiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKozaDoiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKozaDoiKbn.Location = New System.Drawing.Point(14, 650)
        Me.chkKozaDoiKbn.Name = "chkKozaDoiKbn"
        Me.chkKozaDoiKbn.Size = New System.Drawing.Size(300, 23)
        Me.chkKozaDoiKbn.TabIndex = 34
        Me.chkKozaDoiKbn.Text = "（個 人 の 方）公 金 受 取 口 座 の 利 用"
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxRound
        Me.JalnorexLine83.Location = New System.Drawing.Point(5, 646)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(345, 53)
        Me.JalnorexLine83.TabIndex = 1489
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.Location = New System.Drawing.Point(320, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine63.TabIndex = 1403
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.Location = New System.Drawing.Point(252, 2)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine64.TabIndex = 1366
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.Location = New System.Drawing.Point(282, 2)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine54.TabIndex = 1365
        Me.JalnorexLine54.TabStop = False
        '
        'pnlKojiShinkoKijun
        '
        Me.pnlKojiShinkoKijun.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKojiShinkoKijun.Controls.Add(Me.chkKojiShinkoKijunYuko)
        Me.pnlKojiShinkoKijun.Controls.Add(Me.chkKojiShinkoKijunMuko)
        Me.pnlKojiShinkoKijun.Location = New System.Drawing.Point(217, 62)
        Me.pnlKojiShinkoKijun.Name = "pnlKojiShinkoKijun"
        Me.pnlKojiShinkoKijun.Size = New System.Drawing.Size(132, 28)
        Me.pnlKojiShinkoKijun.TabIndex = 2
        '
        'chkKojiShinkoKijunYuko
        '
        appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance12.FontData.SizeInPoints = 11.0!
        appearance12.TextHAlignAsString = "Right"
        appearance12.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunYuko.Appearance = appearance12
        Me.chkKojiShinkoKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.Location = New System.Drawing.Point(11, 3)
        Me.chkKojiShinkoKijunYuko.Name = "chkKojiShinkoKijunYuko"
        Me.chkKojiShinkoKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojiShinkoKijunYuko.TabIndex = 4
        Me.chkKojiShinkoKijunYuko.Text = "有"
        '
        'chkKojiShinkoKijunMuko
        '
        appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance13.FontData.SizeInPoints = 11.0!
        appearance13.TextHAlignAsString = "Right"
        appearance13.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunMuko.Appearance = appearance13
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
        appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance15.FontData.SizeInPoints = 11.0!
        appearance15.TextHAlignAsString = "Right"
        appearance15.TextVAlignAsString = "Middle"
        Me.chkTokureiYuko.Appearance = appearance15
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
        appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance16.FontData.SizeInPoints = 11.0!
        appearance16.TextHAlignAsString = "Right"
        appearance16.TextVAlignAsString = "Middle"
        Me.chkTokureiMuko.Appearance = appearance16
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
        appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance6.FontData.SizeInPoints = 11.0!
        appearance6.TextHAlignAsString = "Right"
        appearance6.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiYuko.Appearance = appearance6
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
        appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance7.FontData.SizeInPoints = 11.0!
        appearance7.TextHAlignAsString = "Right"
        appearance7.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiMuko.Appearance = appearance7
        Me.chkGenkinShugiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.Location = New System.Drawing.Point(78, 3)
        Me.chkGenkinShugiMuko.Name = "chkGenkinShugiMuko"
        Me.chkGenkinShugiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinShugiMuko.TabIndex = 7
        Me.chkGenkinShugiMuko.Text = "無"
        '
        'lblHaifun
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Bottom"
        Me.lblHaifun.Appearance = appearance8
        Me.lblHaifun.AutoSize = True
        Me.lblHaifun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHaifun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifun.Location = New System.Drawing.Point(222, 624)
        Me.lblHaifun.Name = "lblHaifun"
        Me.lblHaifun.Size = New System.Drawing.Size(21, 17)
        Me.lblHaifun.TabIndex = 1389
        Me.lblHaifun.Text = "－"
        '
        'lblYokinNo1
        '
        appearance9.BorderColor = System.Drawing.Color.Black
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Bottom"
        Me.lblYokinNo1.Appearance = appearance9
        Me.lblYokinNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokinNo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokinNo1.Location = New System.Drawing.Point(30, 618)
        Me.lblYokinNo1.Name = "lblYokinNo1"
        Me.lblYokinNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYokinNo1.Size = New System.Drawing.Size(117, 29)
        Me.lblYokinNo1.TabIndex = 1289
        Me.lblYokinNo1.Text = "ゆうちょ銀行の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貯金記号番号"
        '
        'txtYokinNo1
        '
        Me.txtYokinNo1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo1.Format = "aA9"
    End Sub
End Class
