Option Explicit On
Option Strict Off

Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

    ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    ' Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.Location = New System.Drawing.Point(216, 206)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(133, 1)
        Me.JalnorexLine46.TabIndex = 1382
        Me.JalnorexLine46.TabStop = False
        '
        'optIkkatsuHirei
        '
        Me.optIkkatsuHirei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optIkkatsuHirei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optIkkatsuHirei.Location = New System.Drawing.Point(230, 178)
        Me.optIkkatsuHirei.Name = "optIkkatsuHirei"
        Me.optIkkatsuHirei.Size = New System.Drawing.Size(116, 31)
        Me.optIkkatsuHirei.TabIndex = 11
        Me.optIkkatsuHirei.Text = "一 括 比 例 配 分 方 式"
        Me.optIkkatsuHirei.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optIkkatsuHirei.UseVisualStyleBackColor = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftToRight
        Me.JalnorexLine45.Location = New System.Drawing.Point(216, 177)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(133, 1)
        Me.JalnorexLine45.TabIndex = 1381
        Me.JalnorexLine45.TabStop = False
        '
        'optKobetsuTaio
        '
        Me.optKobetsuTaio.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKobetsuTaio.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKobetsuTaio.Location = New System.Drawing.Point(230, 149)
        Me.optKobetsuTaio.Name = "optKobetsuTaio"
        Me.optKobetsuTaio.Size = New System.Drawing.Size(116, 31)
        Me.optKobetsuTaio.TabIndex = 10
        Me.optKobetsuTaio.Text = "個 別 対 応 方 　　　式"
        Me.optKobetsuTaio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.optKobetsuTaio.UseVisualStyleBackColor = False
        '
        'JalnorexLabel4
        '
        Appearance24.BorderColor = System.Drawing.Color.Black
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.JalnorexLabel4.Appearance = Appearance24
        Me.JalnorexLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel4.JustifyFull = True
        Me.JalnorexLabel4.JustifyPaddingLeft = 10
        Me.JalnorexLabel4.JustifyPaddingRight = 10
        Me.JalnorexLabel4.Location = New System.Drawing.Point(216, 208)
        Me.JalnorexLabel4.Name = "JalnorexLabel4"
        Me.JalnorexLabel4.Size = New System.Drawing.Size(120, 24)
        Me.JalnorexLabel4.TabIndex = 12
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopToBottom
        Me.JalnorexLine29.Location = New System.Drawing.Point(320, 2)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 148)
        Me.JalnorexLine29.TabIndex = 1377
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopToBottom
        Me.JalnorexLine28.Location = New System.Drawing.Point(284, 2)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 150)
        Me.JalnorexLine28.TabIndex = 1376
        Me.JalnorexLine28.TabStop = False
        '
        'chkShohizeigakukeisanTokureiMuko
        '
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance25.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance25.FontData.SizeInPoints = 11.0!
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.chkShohizeigakukeisanTokureiMuko.Appearance = Appearance25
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
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance26.FontData.SizeInPoints = 11.0!
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.chkShohizeigakukeisanTokureiYuko.Appearance = Appearance26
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
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance27.FontData.SizeInPoints = 11.0!
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.chkGenkinshugiKaikeiMuko.Appearance = Appearance27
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
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance28.FontData.SizeInPoints = 11.0!
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.chkGenkinshugiKaikeiYuko.Appearance = Appearance28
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
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance29.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance29.FontData.SizeInPoints = 11.0!
        Appearance29.TextHAlignAsString = "Right"
        Appearance29.TextVAlignAsString = "Middle"
        Me.chkKojisinkoKijunMuko.Appearance = Appearance29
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
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance30.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance30.FontData.SizeInPoints = 11.0!
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.chkKojisinkoKijunYuko.Appearance = Appearance30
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
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance31.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance31.FontData.SizeInPoints = 11.0!
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunMuko.Appearance = Appearance31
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
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance32.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance32.FontData.SizeInPoints = 11.0!
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunYuko.Appearance = Appearance32
        Me.chkNobebaraiKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.Location = New System.Drawing.Point(228, 37)
        Me.chkNobebaraiKijunYuko.Name = "chkNobebaraiKijunYuko"
        Me.chkNobebaraiKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunYuko.TabIndex = 2
        Me.chkNobebaraiKijunYuko.Text = "有"
        '
        'txtKinyu1
        '
        Me.txtKinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKinyu1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKinyu1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Recall
        Me.txtKinyu1.IsScaleChanging = False
        Me.txtKinyu1.Location = New System.Drawing.Point(31, 415)
        Me.txtKinyu1.MaxLength = 10
        Me.txtKinyu1.MaxRow = 2
        Me.txtKinyu1.Name = "txtKinyu1"
        Me.txtKinyu1.Shortcuts = New ShortcutCollection
        Me.txtKinyu1.Size = New System.Drawing.Size(78, 32)
        Me.txtKinyu1.TabIndex = 22
        Me.txtKinyu1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtPersentFree2
        '
        Me.txtPersentFree2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFree2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPersentFree2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtPersentFree2.Location = New System.Drawing.Point(87, 363)
        Me.txtPersentFree2.MaxLength = 8
        Me.txtPersentFree2.Name = "txtPersentFree2"
        Me.txtPersentFree2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPersentFree2.Size = New System.Drawing.Size(72, 21)
        Me.txtPersentFree2.TabIndex = 19
        Me.txtPersentFree2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtPersentFree1
        '
        Me.txtPersentFree1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFree1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPersentFree1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtPersentFree1.Location = New System.Drawing.Point(87, 288)
        Me.txtPersentFree1.MaxLength = 8
        Me.txtPersentFree1.Name = "txtPersentFree1"
        Me.txtPersentFree1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPersentFree1.Size = New System.Drawing.Size(72, 21)
        Me.txtPersentFree1.TabIndex = 15
        Me.txtPersentFree1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYubinkyoku
        '
        Me.txtYubinkyoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtYubinkyoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYubinkyoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYubinkyoku.Location = New System.Drawing.Point(145, 509)
        Me.txtYubinkyoku.MaxLength = 24
        Me.txtYubinkyoku.Name = "txtYubinkyoku"
        Me.txtYubinkyoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYubinkyoku.Size = New System.Drawing.Size(200, 21)
        Me.txtYubinkyoku.TabIndex = 30
        Me.txtYubinkyoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomToTop
        Me.JalnorexLine26.Location = New System.Drawing.Point(207, 448)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(143, 30)
        Me.JalnorexLine26.TabIndex = 1282
        Me.JalnorexLine26.TabStop = False
        '
        'lblKozaNo
        '
        Appearance37.BorderColor = System.Drawing.Color.Black
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKozaNo.Appearance = Appearance37
        Me.lblKozaNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKozaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaNo.JustifyPaddingLeft = 5
        Me.lblKozaNo.JustifyPaddingRight = 5
        Me.lblKozaNo.Location = New System.Drawing.Point(140, 448)
        Me.lblKozaNo.Name = "lblKozaNo"
        Me.lblKozaNo.Size = New System.Drawing.Size(70, 30)
        Me.lblKozaNo.TabIndex = 1281
        Me.lblKozaNo.Text = "口座番号"
        '
        'lblYokin
        '
        Appearance38.BorderColor = System.Drawing.Color.Black
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblYokin.Appearance = Appearance38
        Me.lblYokin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokin.JustifyPaddingLeft = 10
        Me.lblYokin.JustifyPaddingRight = 10
        Me.lblYokin.Location = New System.Drawing.Point(28, 448)
        Me.lblYokin.Name = "lblYokin"
        Me.lblYokin.Size = New System.Drawing.Size(113, 30)
        Me.lblYokin.TabIndex = 26
        Me.lblYokin.Text = " 預金"
        '
        'cboKinyu2
        '
        Me.cboKinyu2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Support30
        Me.cboKinyu2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKinyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKinyu2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKinyu2.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本店", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支店", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出張所", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本所", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支所", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "上記以外", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKinyu2.Location = New System.Drawing.Point(263, 421)
        Me.cboKinyu2.MenuCenterEnabled = True
        Me.cboKinyu2.MenuLeftEnabled = True
        Me.cboKinyu2.MenuRightEnabled = True
        Me.cboKinyu2.Name = "cboKinyu2"
        Me.cboKinyu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKinyu2.Size = New System.Drawing.Size(80, 21)
        Me.cboKinyu2.TabIndex = 25
        Me.cboKinyu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKinyu2.Value = ""
        '
        'txtKinyu2
        '
        Me.txtKinyu2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Support30
        Me.txtKinyu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKinyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKinyu2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKinyu2.Location = New System.Drawing.Point(169, 421)
        Me.txtKinyu2.MaxLength = 12
        Me.txtKinyu2.Name = "txtKinyu2"
        Me.txtKinyu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKinyu2.Size = New System.Drawing.Size(89, 21)
        Me.txtKinyu2.TabIndex = 24
        Me.txtKinyu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboKinyu1
        '
        Me.cboKinyu1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Support30
        Me.cboKinyu1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKinyu1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKinyu1.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKinyu1.Location = New System.Drawing.Point(114, 421)
        Me.cboKinyu1.MenuCenterEnabled = True
        Me.cboKinyu1.MenuLeftEnabled = True
        Me.cboKinyu1.MenuRightEnabled = True
        Me.cboKinyu1.Name = "cboKinyu1"
        Me.cboKinyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKinyu1.Size = New System.Drawing.Size(50, 21)
        Me.cboKinyu1.TabIndex = 23
        Me.cboKinyu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKinyu1.Value = ""
        '
        'txtKijunKikanKaeiUriagedaka
        '
        Me.txtKijunKikanKaeiUriagedaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKijunKikanKaeiUriagedaka.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKijunKikanKaeiUriagedaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKijunKikanKaeiUriagedaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunKikanKaeiUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKijunKikanKaeiUriagedaka.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKijunKikanKaeiUriagedaka.Location = New System.Drawing.Point(171, 390)
        Me.txtKijunKikanKaeiUriagedaka.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKijunKikanKaeiUriagedaka.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKijunKikanKaeiUriagedaka.Name = "txtKijunKikanKaeiUriagedaka"
        Me.txtKijunKikanKaeiUriagedaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKijunKikanKaeiUriagedaka.Size = New System.Drawing.Size(158, 21)
        Me.txtKijunKikanKaeiUriagedaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunKikanKaeiUriagedaka.TabIndex = 21
        Me.txtKijunKikanKaeiUriagedaka.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKijunKikanKaeiUriagedaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKijunKikanKaeiUriagedaka.Value = Nothing
        '
        'lblEn4
        '
        Appearance39.BorderColor = System.Drawing.Color.Black
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblEn4.Appearance = Appearance39
        Me.lblEn4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4.JustifyPaddingLeft = 10
        Me.lblEn4.JustifyPaddingRight = 10
        Me.lblEn4.Location = New System.Drawing.Point(89, 385)
        Me.lblEn4.Name = "lblEn4"
        Me.lblEn4.Size = New System.Drawing.Size(261, 28)
        Me.lblEn4.TabIndex = 1264
        Me.lblEn4.Text = "円"
        '
        'lblKyuzeiritugaku2
        '
        Appearance40.BorderColor = System.Drawing.Color.Black
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKyuzeiritugaku2.Appearance = Appearance40
        Me.lblKyuzeiritugaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyuzeiritugaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKyuzeiritugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuzeiritugaku2.JustifyPaddingLeft = 10
        Me.lblKyuzeiritugaku2.JustifyPaddingRight = 10
        Me.lblKyuzeiritugaku2.Location = New System.Drawing.Point(53, 335)
        Me.lblKyuzeiritugaku2.Name = "lblKyuzeiritugaku2"
        Me.lblKyuzeiritugaku2.Size = New System.Drawing.Size(27, 51)
        Me.lblKyuzeiritugaku2.TabIndex = 1241
        Me.lblKyuzeiritugaku2.Text = "旧税率分"
        '
        'lblKijunKikanKaeiUriagedaka
        '
        Appearance41.BorderColor = System.Drawing.Color.Black
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKijunKikanKaeiUriagedaka.Appearance = Appearance41
        Me.lblKijunKikanKaeiUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKijunKikanKaeiUriagedaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKijunKikanKaeiUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijunKikanKaeiUriagedaka.Location = New System.Drawing.Point(2, 385)
        Me.lblKijunKikanKaeiUriagedaka.Name = "lblKijunKikanKaeiUriagedaka"
        Me.lblKijunKikanKaeiUriagedaka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKijunKikanKaeiUriagedaka.Size = New System.Drawing.Size(88, 28)
        Me.lblKijunKikanKaeiUriagedaka.TabIndex = 1263
        Me.lblKijunKikanKaeiUriagedaka.Text = "基準期間の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "課税売上高"
        '
        'txtPersentFreeKingaku2
        '
        Me.txtPersentFreeKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPersentFreeKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtPersentFreeKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtPersentFreeKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFreeKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPersentFreeKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtPersentFreeKingaku2.Location = New System.Drawing.Point(171, 363)
        Me.txtPersentFreeKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtPersentFreeKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtPersentFreeKingaku2.Name = "txtPersentFreeKingaku2"
        Me.txtPersentFreeKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPersentFreeKingaku2.Size = New System.Drawing.Size(158, 21)
        Me.txtPersentFreeKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtPersentFreeKingaku2.TabIndex = 20
        Me.txtPersentFreeKingaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtPersentFreeKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtPersentFreeKingaku2.Value = Nothing
        '
        'lblEn3
        '
        Appearance42.BorderColor = System.Drawing.Color.Black
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblEn3.Appearance = Appearance42
        Me.lblEn3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn3.JustifyPaddingLeft = 10
        Me.lblEn3.JustifyPaddingRight = 10
        Me.lblEn3.Location = New System.Drawing.Point(166, 360)
        Me.lblEn3.Name = "lblEn3"
        Me.lblEn3.Size = New System.Drawing.Size(184, 26)
        Me.lblEn3.TabIndex = 1261
        Me.lblEn3.Text = "円"
        '
        'txt3Persent2
        '
        Me.txt3Persent2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt3Persent2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txt3Persent2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt3Persent2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txt3Persent2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt3Persent2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt3Persent2.Location = New System.Drawing.Point(171, 337)
        Me.txt3Persent2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt3Persent2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt3Persent2.Name = "txt3Persent2"
        Me.txt3Persent2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt3Persent2.Size = New System.Drawing.Size(158, 21)
        Me.txt3Persent2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txt3Persent2.TabIndex = 18
        Me.txt3Persent2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txt3Persent2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txt3Persent2.Value = Nothing
        '
        'lblEn2
        '
        Appearance43.BorderColor = System.Drawing.Color.Black
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance43
        Me.lblEn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.JustifyPaddingLeft = 10
        Me.lblEn2.JustifyPaddingRight = 10
        Me.lblEn2.Location = New System.Drawing.Point(166, 335)
        Me.lblEn2.Name = "lblEn2"
    End Sub
End Class
