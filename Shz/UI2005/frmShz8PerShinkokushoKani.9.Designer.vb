Imports Jalnorex.Ixvorio.Common
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.WorkBook
Imports GrapeCity.Win.WorkBook.DrawingObjects

Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    '''<summary>
    ''' デザイナ サポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'lblYubinkyokuName2
        Me.lblYubinkyokuName2.Size = New System.Drawing.Size(204, 28)
        Me.lblYubinkyokuName2.TabIndex = 1401
        'lblZeimushoSeiri3
        appearance2.BorderColor = System.Drawing.Color.Black
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblZeimushoSeiri3.Appearance = appearance2
        Me.lblZeimushoSeiri3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri3.JustifyPaddingLeft = 5
        Me.lblZeimushoSeiri3.JustifyPaddingRight = 5
        Me.lblZeimushoSeiri3.Location = New System.Drawing.Point(288, 674)
        Me.lblZeimushoSeiri3.Name = "lblZeimushoSeiri3"
        Me.lblZeimushoSeiri3.Size = New System.Drawing.Size(62, 25)
        Me.lblZeimushoSeiri3.TabIndex = 1399
        'lblZeimushoSeiri2
        appearance22.BorderColor = System.Drawing.Color.Black
        appearance22.TextVAlignAsString = "Middle"
        Me.lblZeimushoSeiri2.Appearance = appearance22
        Me.lblZeimushoSeiri2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri2.JustifyPaddingLeft = 5
        Me.lblZeimushoSeiri2.JustifyPaddingRight = 5
        Me.lblZeimushoSeiri2.Location = New System.Drawing.Point(116, 674)
        Me.lblZeimushoSeiri2.Name = "lblZeimushoSeiri2"
        Me.lblZeimushoSeiri2.Size = New System.Drawing.Size(173, 25)
        Me.lblZeimushoSeiri2.TabIndex = 1398
        'lblZeimushoSeiri1
        appearance3.BorderColor = System.Drawing.Color.Black
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblZeimushoSeiri1.Appearance = appearance3
        Me.lblZeimushoSeiri1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoSeiri1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoSeiri1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoSeiri1.Location = New System.Drawing.Point(5, 674)
        Me.lblZeimushoSeiri1.Name = "lblZeimushoSeiri1"
        Me.lblZeimushoSeiri1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZeimushoSeiri1.Size = New System.Drawing.Size(112, 25)
        Me.lblZeimushoSeiri1.TabIndex = 1397
        Me.lblZeimushoSeiri1.Text = "※税務署整理欄"
        'txtYokinNo2
        Me.txtYokinNo2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo2.Format = "aA9"
        Me.txtYokinNo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo2.Location = New System.Drawing.Point(250, 623)
        Me.txtYokinNo2.MaxLength = 8
        Me.txtYokinNo2.Name = "txtYokinNo2"
        Me.txtYokinNo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokinNo2.Size = New System.Drawing.Size(70, 21)
        Me.txtYokinNo2.TabIndex = 38
        Me.txtYokinNo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        'txtYokinNo1
        Me.txtYokinNo1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo1.Format = "aA9"
        Me.txtYokinNo1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo1.Location = New System.Drawing.Point(173, 623)
        Me.txtYokinNo1.MaxLength = 5
        Me.txtYokinNo1.Name = "txtYokinNo1"
        Me.txtYokinNo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokinNo1.Size = New System.Drawing.Size(45, 21)
        Me.txtYokinNo1.TabIndex = 37
        Me.txtYokinNo1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        'JalnorexLine60
        Me.JalnorexLine60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine60.Location = New System.Drawing.Point(318, 322)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine60.TabIndex = 1395
        Me.JalnorexLine60.TabStop = False
        'JalnorexLine59
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine59.Location = New System.Drawing.Point(282, 322)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine59.TabIndex = 1394
        Me.JalnorexLine59.TabStop = False
        'JalnorexLine54
        Me.JalnorexLine54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine54.Location = New System.Drawing.Point(282, 2)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine54.TabIndex = 1365
        Me.JalnorexLine54.TabStop = False
        'lblHaifun
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Bottom"
        Me.lblHaifun.Appearance = appearance4
        Me.lblHaifun.AutoSize = True
        Me.lblHaifun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHaifun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifun.Location = New System.Drawing.Point(222, 625)
        Me.lblHaifun.Name = "lblHaifun"
        Me.lblHaifun.Size = New System.Drawing.Size(21, 17)
        Me.lblHaifun.TabIndex = 1389
        Me.lblHaifun.Text = "－"
        'chkTokureiMuko
        appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance26.FontData.SizeInPoints = 11.0!
        appearance26.TextHAlignAsString = "Right"
        appearance26.TextVAlignAsString = "Middle"
        Me.chkTokureiMuko.Appearance = appearance26
        Me.chkTokureiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiMuko.Location = New System.Drawing.Point(295, 124)
        Me.chkTokureiMuko.Name = "chkTokureiMuko"
        Me.chkTokureiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureiMuko.TabIndex = 9
        Me.chkTokureiMuko.Text = "無"
        'chkTokureiYuko
        appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance27.FontData.SizeInPoints = 11.0!
        appearance27.TextHAlignAsString = "Right"
        appearance27.TextVAlignAsString = "Middle"
        Me.chkTokureiYuko.Appearance = appearance27
        Me.chkTokureiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureiYuko.Location = New System.Drawing.Point(228, 124)
        Me.chkTokureiYuko.Name = "chkTokureiYuko"
        Me.chkTokureiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureiYuko.TabIndex = 8
        Me.chkTokureiYuko.Text = "有"
        'chkGenkinShugiMuko
        appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance5.FontData.SizeInPoints = 11.0!
        appearance5.TextHAlignAsString = "Right"
        appearance5.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiMuko.Appearance = appearance5
        Me.chkGenkinShugiMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiMuko.Location = New System.Drawing.Point(295, 95)
        Me.chkGenkinShugiMuko.Name = "chkGenkinShugiMuko"
        Me.chkGenkinShugiMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinShugiMuko.TabIndex = 7
        Me.chkGenkinShugiMuko.Text = "無"
        'chkGenkinShugiYuko
        appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance28.FontData.SizeInPoints = 11.0!
        appearance28.TextHAlignAsString = "Right"
        appearance28.TextVAlignAsString = "Middle"
        Me.chkGenkinShugiYuko.Appearance = appearance28
        Me.chkGenkinShugiYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkGenkinShugiYuko.Location = New System.Drawing.Point(228, 95)
        Me.chkGenkinShugiYuko.Name = "chkGenkinShugiYuko"
        Me.chkGenkinShugiYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkGenkinShugiYuko.TabIndex = 6
        Me.chkGenkinShugiYuko.Text = "有"
        'chkKojiShinkoKijunMuko
        appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance6.FontData.SizeInPoints = 11.0!
        appearance6.TextHAlignAsString = "Right"
        appearance6.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunMuko.Appearance = appearance6
        Me.chkKojiShinkoKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunMuko.Location = New System.Drawing.Point(295, 66)
        Me.chkKojiShinkoKijunMuko.Name = "chkKojiShinkoKijunMuko"
        Me.chkKojiShinkoKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojiShinkoKijunMuko.TabIndex = 5
        Me.chkKojiShinkoKijunMuko.Text = "無"
        'chkKojiShinkoKijunYuko
        appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance13.FontData.SizeInPoints = 11.0!
        appearance13.TextHAlignAsString = "Right"
        appearance13.TextVAlignAsString = "Middle"
        Me.chkKojiShinkoKijunYuko.Appearance = appearance13
        Me.chkKojiShinkoKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKojiShinkoKijunYuko.Location = New System.Drawing.Point(228, 66)
        Me.chkKojiShinkoKijunYuko.Name = "chkKojiShinkoKijunYuko"
        Me.chkKojiShinkoKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkKojiShinkoKijunYuko.TabIndex = 4
        Me.chkKojiShinkoKijunYuko.Text = "有"
        'chkNobebaraiKijunMuko
        appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance14.FontData.SizeInPoints = 11.0!
        appearance14.TextHAlignAsString = "Right"
        appearance14.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunMuko.Appearance = appearance14
        Me.chkNobebaraiKijunMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunMuko.Location = New System.Drawing.Point(295, 37)
        Me.chkNobebaraiKijunMuko.Name = "chkNobebaraiKijunMuko"
        Me.chkNobebaraiKijunMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunMuko.TabIndex = 3
        Me.chkNobebaraiKijunMuko.Text = "無"
        'chkNobebaraiKijunYuko
        appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance15.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance15.FontData.SizeInPoints = 11.0!
        appearance15.TextHAlignAsString = "Right"
        appearance15.TextVAlignAsString = "Middle"
        Me.chkNobebaraiKijunYuko.Appearance = appearance15
        Me.chkNobebaraiKijunYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkNobebaraiKijunYuko.Location = New System.Drawing.Point(228, 37)
        Me.chkNobebaraiKijunYuko.Name = "chkNobebaraiKijunYuko"
        Me.chkNobebaraiKijunYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkNobebaraiKijunYuko.TabIndex = 2
        Me.chkNobebaraiKijunYuko.Text = "有"
        'lblKojiShinkoKijun2
        appearance16.BorderColor = System.Drawing.Color.Black
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun2.Appearance = appearance16
        Me.lblKojiShinkoKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojiShinkoKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun2.Location = New System.Drawing.Point(216, 61)
        Me.lblKojiShinkoKijun2.Name = "lblKojiShinkoKijun2"
        Me.lblKojiShinkoKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKojiShinkoKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKojiShinkoKijun2.TabIndex = 1371
        'lblNobebaraiKijun2
        appearance25.BorderColor = System.Drawing.Color.Black
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun2.Appearance = appearance25
        Me.lblNobebaraiKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun2.Location = New System.Drawing.Point(216, 32)
        Me.lblNobebaraiKijun2.Name = "lblNobebaraiKijun2"
        Me.lblNobebaraiKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNobebaraiKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblNobebaraiKijun2.TabIndex = 1370
        'lblTokureitekiyo1
        appearance24.BorderColor = System.Drawing.Color.Black
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblTokureitekiyo1.Appearance = appearance24
        Me.lblTokureitekiyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureitekiyo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokureitekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureitekiyo1.JustifyFull = True
        Me.lblTokureitekiyo1.JustifyPaddingLeft = 10
        Me.lblTokureitekiyo1.JustifyPaddingRight = 10
        Me.lblTokureitekiyo1.Location = New System.Drawing.Point(30, 321)
        Me.lblTokureitekiyo1.Name = "lblTokureitekiyo1"
        Me.lblTokureitekiyo1.Size = New System.Drawing.Size(187, 30)
        Me.lblTokureitekiyo1.TabIndex = 1334
        Me.lblTokureitekiyo1.Text = "特例計算適用(令57③)"
        'JalnorexLine48
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RightBottomCorner
        Me.JalnorexLine48.Location = New System.Drawing.Point(260, 298)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(89, 22)
        Me.JalnorexLine48.TabIndex = 1333
        Me.JalnorexLine48.TabStop = False
        'lblBangoSpace2
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblBangoSpace2.Appearance = appearance7
        Me.lblBangoSpace2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBangoSpace2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBangoSpace2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBangoSpace2.Location = New System.Drawing.Point(349, 297)
        Me.lblBangoSpace2.Name = "lblBangoSpace2"
        Me.lblBangoSpace2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBangoSpace2.Size = New System.Drawing.Size(25, 25)
        Me.lblBangoSpace2.TabIndex = 1332
        'JalnorexLine47
        Me.JalnorexLine47.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine47.Location = New System.Drawing.Point(259, 297)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine47.TabIndex = 1331
        Me.JalnorexLine47.TabStop = False
        'lblKazeiUriagekei
        appearance8.BorderColor = System.Drawing.Color.Black
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKazeiUriagekei.Appearance = appearance8
        Me.lblKazeiUriagekei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriagekei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriagekei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriagekei.Location = New System.Drawing.Point(51, 297)
        Me.lblKazeiUriagekei.Name = "lblKazeiUriagekei"
        Me.lblKazeiUriagekei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriagekei.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriagekei.TabIndex = 1328
        Me.lblKazeiUriagekei.Text = "計"
        'txtKazeiUriage5Rate
        Me.txtKazeiUriage5Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage5Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Rate.ClearAction = GrapeCity.Win.Input.ClearAction.BlankAndResetData
        Me.txtKazeiUriage5Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage5Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage5Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage5Rate.Location = New System.Drawing.Point(277, 275)
        Me.txtKazeiUriage5Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage5Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Rate.Name = "txtKazeiUriage5Rate"
        Me.txtKazeiUriage5Rate.ReadOnly = True
        Me.txtKazeiUriage5Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage5Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage5Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Rate.TabIndex = 20
        Me.txtKazeiUriage5Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage5Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriage5Rate.Value = Nothing
        'lblBango35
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
        'JalnorexLine46
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine46.Location = New System.Drawing.Point(259, 273)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine46.TabIndex = 1325
        Me.JalnorexLine46.TabStop = False
        'lblKazeiUriage5Kingaku
        appearance23.BorderColor = System.Drawing.Color.Black
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage5Kingaku.Appearance = appearance23
        Me.lblKazeiUriage5Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage5Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage5Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage5Kingaku.Location = New System.Drawing.Point(51, 273)
        Me.lblKazeiUriage5Kingaku.Name = "lblKazeiUriage5Kingaku"
        Me.lblKazeiUriage5Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage5Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage5Kingaku.TabIndex = 1322
        Me.lblKazeiUriage5Kingaku.Text = "第5種"
        'txtKazeiUriage4Rate
        Me.txtKazeiUriage4Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage4Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage4Rate.ClearAction = GrapeCity.Win.Input.ClearAction.BlankAndResetData
        Me.txtKazeiUriage4Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage4Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage4Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage4Rate.Location = New System.Drawing.Point(277, 251)
        Me.txtKazeiUriage4Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage4Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage4Rate.Name = "txtKazeiUriage4Rate"
        Me.txtKazeiUriage4Rate.ReadOnly = True
        Me.txtKazeiUriage4Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage4Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage4Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Rate.TabIndex = 19
        Me.txtKazeiUriage4Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage4Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriage4Rate.Value = Nothing
        'lblBango34
        appearance10.BorderColor = System.Drawing.Color.Black
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblBango34.Appearance = appearance10
        Me.lblBango34.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango34.Location = New System.Drawing.Point(349, 249)
        Me.lblBango34.Name = "lblBango34"
        Me.lblBango34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango34.Size = New System.Drawing.Size(25, 25)
        Me.lblBango34.TabIndex = 1320
        Me.lblBango34.Text = "39"
        'JalnorexLine45
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine45.Location = New System.Drawing.Point(259, 249)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine45.TabIndex = 1319
        Me.JalnorexLine45.TabStop = False
        'lblKazeiUriage4Kingaku
        appearance17.BorderColor = System.Drawing.Color.Black
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage4Kingaku.Appearance = appearance17
        Me.lblKazeiUriage4Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage4Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage4Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage4Kingaku.Location = New System.Drawing.Point(51, 249)
        Me.lblKazeiUriage4Kingaku.Name = "lblKazeiUriage4Kingaku"
        Me.lblKazeiUriage4Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage4Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage4Kingaku.TabIndex = 1316
        Me.lblKazeiUriage4Kingaku.Text = "第4種"
        'txtKazeiUriage3Rate
        Me.txtKazeiUriage3Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage3Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage3Rate.ClearAction = GrapeCity.Win.Input.ClearAction.BlankAndResetData
        Me.txtKazeiUriage3Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage3Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage3Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage3Rate.Location = New System.Drawing.Point(277, 227)
        Me.txtKazeiUriage3Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage3Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage3Rate.Name = "txtKazeiUriage3Rate"
        Me.txtKazeiUriage3Rate.ReadOnly = True
        Me.txtKazeiUriage3Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage3Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage3Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Rate.TabIndex = 18
        Me.txtKazeiUriage3Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage3Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiUriage3Rate.Value = Nothing
        'lblBango33
        appearance11.BorderColor = System.Drawing.Color.Black
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblBango33.Appearance = appearance11
        Me.lblBango33.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango33.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango33.Location = New System.Drawing.Point(349, 225)
        Me.lblBango33.Name = "lblBango33"
        Me.lblBango33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango33.Size = New System.Drawing.Size(25, 25)
        Me.lblBango33.TabIndex = 1314
        Me.lblBango33.Text = "38"
        'JalnorexLine29
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine29.Location = New System.Drawing.Point(259, 225)
        Me.JalnorexLine29.Name = "JalnorexLine29"

    End Sub

End Class
