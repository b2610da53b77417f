Option Strict Off

Partial Public Class frmShzShinkokushoKani
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtItaru1.Value = New Date(CType(0, Long))
        Me.txtItaru1.Year = 0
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
        Me.cboSinkoku.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.cboSinkoku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSinkoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSinkoku.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "確定", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "中間", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正確定", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正中間", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboSinkoku.Location = New System.Drawing.Point(330, 37)
        Me.cboSinkoku.Name = "cboSinkoku"
        Me.cboSinkoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSinkoku.Size = New System.Drawing.Size(93, 21)
        Me.cboSinkoku.TabIndex = 2
        Me.cboSinkoku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboSinkoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboSinkoku.Value = ""
        Appearance157.TextHAlignAsString = "Center"
        Appearance157.TextVAlignAsString = "Bottom"
        Me.lblKikan3.Appearance = Appearance157
        Me.lblKikan3.AutoSize = True
        Me.lblKikan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikan3.Location = New System.Drawing.Point(512, 55)
        Me.lblKikan3.Name = "lblKikan3"
        Me.lblKikan3.Size = New System.Drawing.Size(67, 17)
        Me.lblKikan3.TabIndex = 883
        Me.lblKikan3.Text = "対象期間"
        Appearance158.TextHAlignAsString = "Center"
        Appearance158.TextVAlignAsString = "Bottom"
        Me.lblKikan2.Appearance = Appearance158
        Me.lblKikan2.AutoSize = True
        Me.lblKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikan2.Location = New System.Drawing.Point(512, 32)
        Me.lblKikan2.Name = "lblKikan2"
        Me.lblKikan2.Size = New System.Drawing.Size(67, 17)
        Me.lblKikan2.TabIndex = 882
        Me.lblKikan2.Text = "の場合の"
        Appearance159.TextHAlignAsString = "Center"
        Appearance159.TextVAlignAsString = "Bottom"
        Me.lblKikan1.Appearance = Appearance159
        Me.lblKikan1.AutoSize = True
        Me.lblKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikan1.Location = New System.Drawing.Point(512, 8)
        Me.lblKikan1.Name = "lblKikan1"
        Me.lblKikan1.Size = New System.Drawing.Size(67, 17)
        Me.lblKikan1.TabIndex = 881
        Me.lblKikan1.Text = "中間申告"
        Me.lblItaru2.AutoSize = True
        Me.lblItaru2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItaru2.Location = New System.Drawing.Point(600, 55)
        Me.lblItaru2.Name = "lblItaru2"
        Me.lblItaru2.Size = New System.Drawing.Size(21, 17)
        Me.lblItaru2.TabIndex = 880
        Me.lblItaru2.Text = "至"
        Me.lblJi2.AutoSize = True
        Me.lblJi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJi2.Location = New System.Drawing.Point(600, 8)
        Me.lblJi2.Name = "lblJi2"
        Me.lblJi2.Size = New System.Drawing.Size(21, 17)
        Me.lblJi2.TabIndex = 879
        Me.lblJi2.Text = "自"
        Appearance160.BorderColor = System.Drawing.SystemColors.Control
        Appearance160.TextHAlignAsString = "Center"
        Appearance160.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance160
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
        Me.lblItaru1.AutoSize = True
        Me.lblItaru1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItaru1.Location = New System.Drawing.Point(8, 55)
        Me.lblItaru1.Name = "lblItaru1"
        Me.lblItaru1.Size = New System.Drawing.Size(21, 17)
        Me.lblItaru1.TabIndex = 820
        Me.lblItaru1.Text = "至"
        Me.lblJi1.AutoSize = True
        Me.lblJi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJi1.Location = New System.Drawing.Point(8, 8)
        Me.lblJi1.Name = "lblJi1"
        Me.lblJi1.Size = New System.Drawing.Size(21, 17)
        Me.lblJi1.TabIndex = 10
        Me.lblJi1.Text = "自"
        '
        'JalnorexPanel4
        '
        Me.JalnorexPanel4.Controls.Add(Me.txtKozaNo)
        Me.JalnorexPanel4.Controls.Add(Me.cboYokin)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine65)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine64)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine63)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel17)
        Me.JalnorexPanel4.Controls.Add(Me.lblKanpuukeKinyu)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel21)
        Me.JalnorexPanel4.Controls.Add(Me.txtYubinkyoku)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel18)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel16)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel12)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel11)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel9)
        Me.JalnorexPanel4.Controls.Add(Me.txtTyokinKigoNo2)
        Me.JalnorexPanel4.Controls.Add(Me.txtTyokinKigoNo1)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine60)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine59)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine54)
        Me.JalnorexPanel4.Controls.Add(Me.lblHaifun)
        Me.JalnorexPanel4.Controls.Add(Me.chkShohizeigakukeisanTokureiMuko)
        Me.JalnorexPanel4.Controls.Add(Me.chkShohizeigakukeisanTokureiYuko)
        Me.JalnorexPanel4.Controls.Add(Me.chkGenkinshugiKaikeiMuko)
        Me.JalnorexPanel4.Controls.Add(Me.chkGenkinshugiKaikeiYuko)
        Me.JalnorexPanel4.Controls.Add(Me.chkKojisinkoKijunMuko)
        Me.JalnorexPanel4.Controls.Add(Me.chkKojisinkoKijunYuko)
        Me.JalnorexPanel4.Controls.Add(Me.chkNobebaraiKijunMuko)
        Me.JalnorexPanel4.Controls.Add(Me.chkNobebaraiKijunYuko)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel41)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel19)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel51)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango36)
        Me.JalnorexPanel4.Controls.Add(Me.lblTokureikeisan)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine48)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel39)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine47)
        Me.JalnorexPanel4.Controls.Add(Me.txtKazeiUriageTotal)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel40)
        Me.JalnorexPanel4.Controls.Add(Me.lblKazeiUriageTotal)
        Me.JalnorexPanel4.Controls.Add(Me.txt5shuWariai)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango35)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine46)
        Me.JalnorexPanel4.Controls.Add(Me.txt5shuUriage)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel37)
        Me.JalnorexPanel4.Controls.Add(Me.lbl5shu)
        Me.JalnorexPanel4.Controls.Add(Me.txt4shuWariai)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango34)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine45)
        Me.JalnorexPanel4.Controls.Add(Me.txt4shuUriage)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel33)
        Me.JalnorexPanel4.Controls.Add(Me.lbl4shu)
        Me.JalnorexPanel4.Controls.Add(Me.txt3shuWariai)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango33)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine29)
        Me.JalnorexPanel4.Controls.Add(Me.txt3shuUriage)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel28)
        Me.JalnorexPanel4.Controls.Add(Me.lbl3shu)
        Me.JalnorexPanel4.Controls.Add(Me.txt2shuWariai)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango32)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine28)
        Me.JalnorexPanel4.Controls.Add(Me.txt2shuUriage)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel23)
        Me.JalnorexPanel4.Controls.Add(Me.lbl2shu)
        Me.JalnorexPanel4.Controls.Add(Me.txt1shuWariai)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango31)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine27)
        Me.JalnorexPanel4.Controls.Add(Me.txt1shuUriage)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel20)
        Me.JalnorexPanel4.Controls.Add(Me.lbl1shu)
        Me.JalnorexPanel4.Controls.Add(Me.lblUriageWariai)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel13)
        Me.JalnorexPanel4.Controls.Add(Me.lblTani)
        Me.JalnorexPanel4.Controls.Add(Me.lblKazeiUriagedaka)
        Me.JalnorexPanel4.Controls.Add(Me.lblKbn)
        Me.JalnorexPanel4.Controls.Add(Me.lblJigyoKbn)
        Me.JalnorexPanel4.Controls.Add(Me.txtKinyu1)
        Me.JalnorexPanel4.Controls.Add(Me.txtPersentFree2)
        Me.JalnorexPanel4.Controls.Add(Me.txtPersentFree1)
        Me.JalnorexPanel4.Controls.Add(Me.lblTyokinKigoNo1)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine26)
        Me.JalnorexPanel4.Controls.Add(Me.lblKozaNo)
        Me.JalnorexPanel4.Controls.Add(Me.lblYokin)
        Me.JalnorexPanel4.Controls.Add(Me.cboKinyu2)
        Me.JalnorexPanel4.Controls.Add(Me.txtKinyu2)
        Me.JalnorexPanel4.Controls.Add(Me.cboKinyu1)
        Me.JalnorexPanel4.Controls.Add(Me.lblKyuzeiritugaku2)
        Me.JalnorexPanel4.Controls.Add(Me.txtPersentFreeKingaku2)
        Me.JalnorexPanel4.Controls.Add(Me.lblEn3)
        Me.JalnorexPanel4.Controls.Add(Me.txt3Persent2)
        Me.JalnorexPanel4.Controls.Add(Me.lblEn2)
        Me.JalnorexPanel4.Controls.Add(Me.txt4Persent2)
        Me.JalnorexPanel4.Controls.Add(Me.lblEn1)
        Me.JalnorexPanel4.Controls.Add(Me.txtPersentFreeKingaku1)
        Me.JalnorexPanel4.Controls.Add(Me.lblSenen3)
        Me.JalnorexPanel4.Controls.Add(Me.txt3Persent1)
        Me.JalnorexPanel4.Controls.Add(Me.lblSenen2)
        Me.JalnorexPanel4.Controls.Add(Me.txt4Persent1)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel149)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel148)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel147)
        Me.JalnorexPanel4.Controls.Add(Me.lbl3Persent2)
        Me.JalnorexPanel4.Controls.Add(Me.lbl3Persent1)
        Me.JalnorexPanel4.Controls.Add(Me.lbl4Persent2)
        Me.JalnorexPanel4.Controls.Add(Me.lblKyuzeiritugaku1)
        Me.JalnorexPanel4.Controls.Add(Me.lbl4Persent1)
        Me.JalnorexPanel4.Controls.Add(Me.lblShohizeigaku2)
        Me.JalnorexPanel4.Controls.Add(Me.lblKazeiHyojungaku2)
        Me.JalnorexPanel4.Controls.Add(Me.lblUtiwake)
        Me.JalnorexPanel4.Controls.Add(Me.lblSankoJiko)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel124)
        Me.JalnorexPanel4.Controls.Add(Me.lblFukijiko)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango30)
        Me.JalnorexPanel4.Controls.Add(Me.lblShohizeigakukeisanTokurei)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango29)
        Me.JalnorexPanel4.Controls.Add(Me.lblGenkinshugiKaikei)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango28)
        Me.JalnorexPanel4.Controls.Add(Me.lblKojisinkoKijun)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango27)
        Me.JalnorexPanel4.Controls.Add(Me.lblNobebaraiKijun)
        Me.JalnorexPanel4.Controls.Add(Me.lblBango26)
        Me.JalnorexPanel4.Controls.Add(Me.lblKappuKijun)
        Me.JalnorexPanel4.Controls.Add(Me.lblSenen1)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine25)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel54)
        Me.JalnorexPanel4.Controls.Add(Me.chkKappuKijunMuko)
        Me.JalnorexPanel4.Controls.Add(Me.chkKappuKijunYuko)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel49)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel119)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel114)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel131)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel24)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel110)
        Me.JalnorexPanel4.Controls.Add(Me.chkTokureikeisanMuko)
        Me.JalnorexPanel4.Controls.Add(Me.chkTokureikeisanYuko)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel52)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel48)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLine32)
        Me.JalnorexPanel4.Location = New System.Drawing.Point(432, 461)
        Me.JalnorexPanel4.Name = "JalnorexPanel4"
        Me.JalnorexPanel4.Size = New System.Drawing.Size(382, 696)
        Me.JalnorexPanel4.TabIndex = 8
        '
        'txtKozaNo
        '
        Me.txtKozaNo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtKozaNo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKozaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKozaNo.Format = "9"
        Me.txtKozaNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKozaNo.Location = New System.Drawing.Point(217, 541)
        Me.txtKozaNo.MaxLength = 10
        Me.txtKozaNo.Name = "txtKozaNo"
        Me.txtKozaNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKozaNo.Size = New System.Drawing.Size(120, 21)
        Me.txtKozaNo.TabIndex = 36
        Me.txtKozaNo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboYokin
        '
        Me.cboYokin.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.cboYokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboYokin.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboYokin.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "納税準備", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貯蓄", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboYokin.Location = New System.Drawing.Point(34, 541)
        Me.cboYokin.MaxLength = 8
        Me.cboYokin.MenuCenterEnabled = True
        Me.cboYokin.MenuLeftEnabled = True
        Me.cboYokin.MenuRightEnabled = True
        Me.cboYokin.Name = "cboYokin"
        Me.cboYokin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboYokin.Size = New System.Drawing.Size(82, 21)
        Me.cboYokin.TabIndex = 35
        Me.cboYokin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboYokin.Value = ""
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine65.Location = New System.Drawing.Point(252, 322)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine65.TabIndex = 1404
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine64.Location = New System.Drawing.Point(252, 2)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine64.TabIndex = 1366
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine63.Location = New System.Drawing.Point(320, 2)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine63.TabIndex = 1403
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLabel17
        '
        Appearance161.BorderColor = System.Drawing.Color.Black
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.JalnorexLabel17.Appearance = Appearance161
        Me.JalnorexLabel17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel17.JustifyPaddingLeft = 10
        Me.JalnorexLabel17.JustifyPaddingRight = 10
        Me.JalnorexLabel17.Location = New System.Drawing.Point(20, 510)
        Me.JalnorexLabel17.Name = "JalnorexLabel17"
        Me.JalnorexLabel17.Size = New System.Drawing.Size(12, 94)
        Me.JalnorexLabel17.TabIndex = 1400
        Me.JalnorexLabel17.Text = "する金融機関等"
        '
        'lblKanpuukeKinyu
        '
        Appearance162.BorderColor = System.Drawing.Color.Black
        Appearance162.TextHAlignAsString = "Center"
        Appearance162.TextVAlignAsString = "Middle"
        Me.lblKanpuukeKinyu.Appearance = Appearance162
        Me.lblKanpuukeKinyu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKanpuukeKinyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuukeKinyu.JustifyPaddingLeft = 10
        Me.lblKanpuukeKinyu.JustifyPaddingRight = 10
        Me.lblKanpuukeKinyu.Location = New System.Drawing.Point(9, 504)
        Me.lblKanpuukeKinyu.Name = "lblKanpuukeKinyu"
        Me.lblKanpuukeKinyu.Size = New System.Drawing.Size(11, 112)
        Me.lblKanpuukeKinyu.TabIndex = 1266
        Me.lblKanpuukeKinyu.Text = "還付を受けようと"
        '
        'JalnorexLabel21
        '
        Appearance163.BorderColor = System.Drawing.Color.Black
        Appearance163.TextHAlignAsString = "Center"
        Appearance163.TextVAlignAsString = "Middle"
        Me.JalnorexLabel21.Appearance = Appearance163
        Me.JalnorexLabel21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel21.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel21.Location = New System.Drawing.Point(5, 500)
        Me.JalnorexLabel21.Name = "JalnorexLabel21"
        Me.JalnorexLabel21.Size = New System.Drawing.Size(28, 122)
        Me.JalnorexLabel21.TabIndex = 1402
        '
        'txtYubinkyoku
        '
        Me.txtYubinkyoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYubinkyoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYubinkyoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYubinkyoku.Location = New System.Drawing.Point(149, 598)
        Me.txtYubinkyoku.MaxLength = 24
        Me.txtYubinkyoku.Name = "txtYubinkyoku"
        Me.txtYubinkyoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYubinkyoku.Size = New System.Drawing.Size(198, 21)
        Me.txtYubinkyoku.TabIndex = 39
        Me.txtYubinkyoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLabel18
        '
        Appearance164.BorderColor = System.Drawing.Color.Black
        Appearance164.TextVAlignAsString = "Middle"
        Me.JalnorexLabel18.Appearance = Appearance164
        Me.JalnorexLabel18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel18.JustifyPaddingLeft = 5
        Me.JalnorexLabel18.JustifyPaddingRight = 5
        Me.JalnorexLabel18.Location = New System.Drawing.Point(146, 594)
        Me.JalnorexLabel18.Name = "JalnorexLabel18"
        Me.JalnorexLabel18.Size = New System.Drawing.Size(204, 28)
        Me.JalnorexLabel18.TabIndex = 1401
        '
        'JalnorexLabel16
        '
        Appearance165.BorderColor = System.Drawing.Color.Black
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.JalnorexLabel16.Appearance = Appearance165
        Me.JalnorexLabel16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel16.JustifyPaddingLeft = 5
        Me.JalnorexLabel16.JustifyPaddingRight = 5
        Me.JalnorexLabel16.Location = New System.Drawing.Point(288, 621)
        Me.JalnorexLabel16.Name = "JalnorexLabel16"
        Me.JalnorexLabel16.Size = New System.Drawing.Size(62, 25)
        Me.JalnorexLabel16.TabIndex = 1399
        '
        'JalnorexLabel12
        '
        Appearance166.BorderColor = System.Drawing.Color.Black
        Appearance166.TextVAlignAsString = "Middle"
        Me.JalnorexLabel12.Appearance = Appearance166
        Me.JalnorexLabel12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel12.JustifyPaddingLeft = 5
        Me.JalnorexLabel12.JustifyPaddingRight = 5
        Me.JalnorexLabel12.Location = New System.Drawing.Point(116, 621)
        Me.JalnorexLabel12.Name = "JalnorexLabel12"
        Me.JalnorexLabel12.Size = New System.Drawing.Size(173, 25)
        Me.JalnorexLabel12.TabIndex = 1398
        '
        'JalnorexLabel11
        '
        Appearance167.BorderColor = System.Drawing.Color.Black
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.JalnorexLabel11.Appearance = Appearance167
        Me.JalnorexLabel11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel11.Location = New System.Drawing.Point(5, 621)
        Me.JalnorexLabel11.Name = "JalnorexLabel11"
        Me.JalnorexLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel11.Size = New System.Drawing.Size(112, 25)
        Me.JalnorexLabel11.TabIndex = 1397
        Me.JalnorexLabel11.Text = "※税務署整理欄"
        '
        'JalnorexLabel9
        '
        Appearance168.BorderColor = System.Drawing.Color.Black
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.JalnorexLabel9.Appearance = Appearance168
        Me.JalnorexLabel9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel9.JustifyFull = True
        Me.JalnorexLabel9.JustifyPaddingLeft = 10
        Me.JalnorexLabel9.JustifyPaddingRight = 10
        Me.JalnorexLabel9.Location = New System.Drawing.Point(31, 594)
        Me.JalnorexLabel9.Name = "JalnorexLabel9"
        Me.JalnorexLabel9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JalnorexLabel9.Size = New System.Drawing.Size(116, 28)
        Me.JalnorexLabel9.TabIndex = 1396
        Me.JalnorexLabel9.Text = "郵便局名等"
        '
        'txtTyokinKigoNo2
        '
        Me.txtTyokinKigoNo2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTyokinKigoNo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTyokinKigoNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyokinKigoNo2.Format = "aA9"
        Me.txtTyokinKigoNo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTyokinKigoNo2.Location = New System.Drawing.Point(250, 570)
        Me.txtTyokinKigoNo2.MaxLength = 8
        Me.txtTyokinKigoNo2.Name = "txtTyokinKigoNo2"
        Me.txtTyokinKigoNo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyokinKigoNo2.Size = New System.Drawing.Size(70, 21)
        Me.txtTyokinKigoNo2.TabIndex = 38
        Me.txtTyokinKigoNo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTyokinKigoNo1
        '
        Me.txtTyokinKigoNo1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTyokinKigoNo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTyokinKigoNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTyokinKigoNo1.Format = "aA9"
        Me.txtTyokinKigoNo1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTyokinKigoNo1.Location = New System.Drawing.Point(173, 570)
        Me.txtTyokinKigoNo1.MaxLength = 5
        Me.txtTyokinKigoNo1.Name = "txtTyokinKigoNo1"
        Me.txtTyokinKigoNo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTyokinKigoNo1.Size = New System.Drawing.Size(45, 21)
        Me.txtTyokinKigoNo1.TabIndex = 37
        Me.txtTyokinKigoNo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine60.Location = New System.Drawing.Point(318, 322)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine60.TabIndex = 1395
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine59.Location = New System.Drawing.Point(282, 322)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine59.TabIndex = 1394
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine54.Location = New System.Drawing.Point(282, 2)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine54.TabIndex = 1365
        Me.JalnorexLine54.TabStop = False
        '
        'lblHaifun
        '
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Bottom"
        Me.lblHaifun.Appearance = Appearance169
        Me.lblHaifun.AutoSize = True
        Me.lblHaifun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHaifun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifun.Location = New System.Drawing.Point(222, 574)
        Me.lblHaifun.Name = "lblHaifun"
        Me.lblHaifun.Size = New System.Drawing.Size(21, 17)
        Me.lblHaifun.TabIndex = 1389
        Me.lblHaifun.Text = "－"
    End Sub

End Class
