Partial Class frmShz10PerShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。コード エディタを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance282 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance691 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance240 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance261 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblShinkokushoYoshiki2Kbn
        '
        Appearance281.BorderColor = System.Drawing.Color.Black
        Appearance281.TextHAlignAsString = "Center"
        Appearance281.TextVAlignAsString = "Middle"
        Me.lblShinkokushoYoshiki2Kbn.Appearance = Appearance281
        Me.lblShinkokushoYoshiki2Kbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokushoYoshiki2Kbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoYoshiki2Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoYoshiki2Kbn.JustifyPaddingLeft = 10
        Me.lblShinkokushoYoshiki2Kbn.JustifyPaddingRight = 10
        Me.lblShinkokushoYoshiki2Kbn.Location = New System.Drawing.Point(2, 6)
        Me.lblShinkokushoYoshiki2Kbn.Name = "lblShinkokushoYoshiki2Kbn"
        Me.lblShinkokushoYoshiki2Kbn.Size = New System.Drawing.Size(86, 20)
        Me.lblShinkokushoYoshiki2Kbn.TabIndex = 1222
        Me.lblShinkokushoYoshiki2Kbn.Text = "様式選択："
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.rectangle
        Me.JalnorexLine57.LineWidth = 3
        Me.JalnorexLine57.Location = New System.Drawing.Point(13, 2)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(429, 35)
        Me.JalnorexLine57.TabIndex = 0
        Me.JalnorexLine57.TabStop = False
        '
        'chkNewCoronaKigenEnchoKbn
        '
        Appearance282.FontData.SizeInPoints = 11.0!
        Me.chkNewCoronaKigenEnchoKbn.Appearance = Appearance282
        Me.chkNewCoronaKigenEnchoKbn.Location = New System.Drawing.Point(571, 48)
        Me.chkNewCoronaKigenEnchoKbn.Name = "chkNewCoronaKigenEnchoKbn"
        Me.chkNewCoronaKigenEnchoKbn.Size = New System.Drawing.Size(220, 16)
        Me.chkNewCoronaKigenEnchoKbn.TabIndex = 0
        Me.chkNewCoronaKigenEnchoKbn.Text = "新型コロナによる期限延長申請"
        '
        'pnlZeirishiOin
        '
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishiTel2)
        Me.pnlZeirishiOin.Controls.Add(Me.txtZeirishiTel)
        Me.pnlZeirishiOin.Controls.Add(Me.txtZeirishiName)
        Me.pnlZeirishiOin.Controls.Add(Me.txtJimushoName)
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishiTel1)
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishi2)
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishi1)
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine81)
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine105)
        Me.pnlZeirishiOin.Location = New System.Drawing.Point(432, 1202)
        Me.pnlZeirishiOin.Name = "pnlZeirishiOin"
        Me.pnlZeirishiOin.Size = New System.Drawing.Size(382, 91)
        Me.pnlZeirishiOin.TabIndex = 10
        '
        'lblZeirishiTel2
        '
        Appearance264.TextHAlignAsString = "Center"
        Appearance264.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel2.Appearance = Appearance264
        Me.lblZeirishiTel2.AutoSize = True
        Me.lblZeirishiTel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel2.Location = New System.Drawing.Point(356, 63)
        Me.lblZeirishiTel2.Name = "lblZeirishiTel2"
        Me.lblZeirishiTel2.Size = New System.Drawing.Size(13, 17)
        Me.lblZeirishiTel2.TabIndex = 1495
        Me.lblZeirishiTel2.Text = ")"
        '
        'txtZeirishiTel
        '
        Me.txtZeirishiTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtZeirishiTel.IsOverWrite = False
        Me.txtZeirishiTel.Location = New System.Drawing.Point(201, 61)
        Me.txtZeirishiTel.Name = "txtZeirishiTel"
        Me.txtZeirishiTel.Size = New System.Drawing.Size(153, 20)
        Me.txtZeirishiTel.TabIndex = 2
        Me.txtZeirishiTel.Tel = ""
        Me.txtZeirishiTel.Tel1 = ""
        Me.txtZeirishiTel.Tel2 = ""
        Me.txtZeirishiTel.Tel3 = ""
        Me.txtZeirishiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiTel.Value = ""
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(34, 35)
        Me.txtZeirishiName.MaxHistoryCount = 0
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiName.Size = New System.Drawing.Size(332, 21)
        Me.txtZeirishiName.TabIndex = 1
        Me.txtZeirishiName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(34, 9)
        Me.txtJimushoName.MaxHistoryCount = 0
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(332, 21)
        Me.txtJimushoName.TabIndex = 0
        Me.txtJimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblZeirishiTel1
        '
        Appearance265.TextHAlignAsString = "Center"
        Appearance265.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel1.Appearance = Appearance265
        Me.lblZeirishiTel1.AutoSize = True
        Me.lblZeirishiTel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel1.Location = New System.Drawing.Point(125, 63)
        Me.lblZeirishiTel1.Name = "lblZeirishiTel1"
        Me.lblZeirishiTel1.Size = New System.Drawing.Size(75, 17)
        Me.lblZeirishiTel1.TabIndex = 1218
        Me.lblZeirishiTel1.Text = "(電話番号"
        '
        'lblZeirishi2
        '
        Appearance691.BorderColor = System.Drawing.Color.Black
        Appearance691.TextHAlignAsString = "Center"
        Appearance691.TextVAlignAsString = "Middle"
        Me.lblZeirishi2.Appearance = Appearance691
        Me.lblZeirishi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishi2.JustifyPaddingLeft = 10
        Me.lblZeirishi2.JustifyPaddingRight = 10
        Me.lblZeirishi2.Location = New System.Drawing.Point(19, 7)
        Me.lblZeirishi2.Name = "lblZeirishi2"
        Me.lblZeirishi2.Size = New System.Drawing.Size(11, 78)
        Me.lblZeirishi2.TabIndex = 1491
        Me.lblZeirishi2.Text = "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "名"
        '
        'lblZeirishi1
        '
        Appearance266.BorderColor = System.Drawing.Color.Black
        Appearance266.TextHAlignAsString = "Center"
        Appearance266.TextVAlignAsString = "Middle"
        Me.lblZeirishi1.Appearance = Appearance266
        Me.lblZeirishi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishi1.JustifyPaddingLeft = 10
        Me.lblZeirishi1.JustifyPaddingRight = 10
        Me.lblZeirishi1.Location = New System.Drawing.Point(8, 7)
        Me.lblZeirishi1.Name = "lblZeirishi1"
        Me.lblZeirishi1.Size = New System.Drawing.Size(11, 78)
        Me.lblZeirishi1.TabIndex = 1414
        Me.lblZeirishi1.Text = "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "士"
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.rectangle
        Me.JalnorexLine81.Location = New System.Drawing.Point(5, 3)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(26, 83)
        Me.JalnorexLine81.TabIndex = 1365
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine105.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.rectangle
        Me.JalnorexLine105.LineWidth = 3
        Me.JalnorexLine105.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(373, 87)
        Me.JalnorexLine105.TabIndex = 0
        Me.JalnorexLine105.TabStop = False
        '
        'pnlRangaiLower
        '
        Me.pnlRangaiLower.Controls.Add(Me.txtRangaiLower2)
        Me.pnlRangaiLower.Controls.Add(Me.lblRangaiLower2)
        Me.pnlRangaiLower.Controls.Add(Me.JalnorexLine50)
        Me.pnlRangaiLower.Controls.Add(Me.txtRangaiLower1)
        Me.pnlRangaiLower.Controls.Add(Me.lblRangaiLower1)
        Me.pnlRangaiLower.Controls.Add(Me.JalnorexLine31)
        Me.pnlRangaiLower.Controls.Add(Me.JalnorexLine49)
        Me.pnlRangaiLower.Location = New System.Drawing.Point(8, 1332)
        Me.pnlRangaiLower.Name = "pnlRangaiLower"
        Me.pnlRangaiLower.Size = New System.Drawing.Size(496, 56)
        Me.pnlRangaiLower.TabIndex = 12
        '
        'txtRangaiLower2
        '
        Me.txtRangaiLower2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiLower2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiLower2.Location = New System.Drawing.Point(323, 30)
        Me.txtRangaiLower2.MaxLength = 19
        Me.txtRangaiLower2.Name = "txtRangaiLower2"
        Me.txtRangaiLower2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiLower2.Size = New System.Drawing.Size(165, 21)
        Me.txtRangaiLower2.TabIndex = 1
        '
        'lblRangaiLower2
        '
        Appearance267.BorderColor = System.Drawing.Color.Black
        Appearance267.TextHAlignAsString = "Center"
        Appearance267.TextVAlignAsString = "Middle"
        Me.lblRangaiLower2.Appearance = Appearance267
        Me.lblRangaiLower2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiLower2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiLower2.JustifyPaddingLeft = 10
        Me.lblRangaiLower2.JustifyPaddingRight = 10
        Me.lblRangaiLower2.Location = New System.Drawing.Point(5, 28)
        Me.lblRangaiLower2.Name = "lblRangaiLower2"
        Me.lblRangaiLower2.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiLower2.TabIndex = 1244
        Me.lblRangaiLower2.Text = "欄外下下段"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.rectangle
        Me.JalnorexLine50.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine50.TabIndex = 1
        Me.JalnorexLine50.TabStop = False
        '
        'txtRangaiLower1
        '
        Me.txtRangaiLower1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiLower1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiLower1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiLower1.Location = New System.Drawing.Point(99, 6)
        Me.txtRangaiLower1.MaxLength = 48
        Me.txtRangaiLower1.Name = "txtRangaiLower1"
        Me.txtRangaiLower1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiLower1.Size = New System.Drawing.Size(389, 21)
        Me.txtRangaiLower1.TabIndex = 0
        '
        'lblRangaiLower1
        '
        Appearance269.BorderColor = System.Drawing.Color.Black
        Appearance269.TextHAlignAsString = "Center"
        Appearance269.TextVAlignAsString = "Middle"
        Me.lblRangaiLower1.Appearance = Appearance269
        Me.lblRangaiLower1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRangaiLower1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRangaiLower1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRangaiLower1.JustifyPaddingLeft = 10
        Me.lblRangaiLower1.JustifyPaddingRight = 10
        Me.lblRangaiLower1.Location = New System.Drawing.Point(5, 4)
        Me.lblRangaiLower1.Name = "lblRangaiLower1"
        Me.lblRangaiLower1.Size = New System.Drawing.Size(91, 25)
        Me.lblRangaiLower1.TabIndex = 1238
        Me.lblRangaiLower1.Text = "欄外下上段"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.rectangle
        Me.JalnorexLine31.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine31.TabIndex = 1242
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.rectangle
        Me.JalnorexLine49.LineWidth = 2
        Me.JalnorexLine49.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(491, 53)
        Me.JalnorexLine49.TabIndex = 6
        Me.JalnorexLine49.TabStop = False
        '
        'pnlZeirishiho
        '
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine74)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine73)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine72)
        Me.pnlZeirishiho.Controls.Add(Me.txtZeirishiho33Jo2Kbn)
        Me.pnlZeirishiho.Controls.Add(Me.txtZeirishiho30JoKbn)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine71)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho30Jo2)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho30Jo1)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho33Jo2x2)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho33Jo2x1)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine75)
        Me.pnlZeirishiho.Location = New System.Drawing.Point(432, 1291)
        Me.pnlZeirishiho.Name = "pnlZeirishiho"
        Me.pnlZeirishiho.Size = New System.Drawing.Size(382, 39)
        Me.pnlZeirishiho.TabIndex = 11
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.leftTopRight
        Me.JalnorexLine74.LineWidth = 3
        Me.JalnorexLine74.Location = New System.Drawing.Point(373, 3)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(3, 31)
        Me.JalnorexLine74.TabIndex = 862
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.rightTop
        Me.JalnorexLine73.LineWidth = 3
        Me.JalnorexLine73.Location = New System.Drawing.Point(4, 3)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(370, 3)
        Me.JalnorexLine73.TabIndex = 1240
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.rightTop
        Me.JalnorexLine72.LineWidth = 2
        Me.JalnorexLine72.Location = New System.Drawing.Point(5, 33)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(370, 2)
        Me.JalnorexLine72.TabIndex = 862
        Me.JalnorexLine72.TabStop = False
        '
        'txtZeirishiho33Jo2Kbn
        '
        Me.txtZeirishiho33Jo2Kbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeirishiho33Jo2Kbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho33Jo2Kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtZeirishiho33Jo2Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtZeirishiho33Jo2Kbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "False", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "True", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.txtZeirishiho33Jo2Kbn.Location = New System.Drawing.Point(320, 5)
        Me.txtZeirishiho33Jo2Kbn.Name = "txtZeirishiho33Jo2Kbn"
        Me.txtZeirishiho33Jo2Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiho33Jo2Kbn.Size = New System.Drawing.Size(54, 29)
        Me.txtZeirishiho33Jo2Kbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho33Jo2Kbn.TabIndex = 1
        Me.txtZeirishiho33Jo2Kbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeirishiho33Jo2Kbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeirishiho33Jo2Kbn.Value = ""
        '
        'txtZeirishiho30JoKbn
        '
        Me.txtZeirishiho30JoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeirishiho30JoKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho30JoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtZeirishiho30JoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtZeirishiho30JoKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "False", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "True", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.txtZeirishiho30JoKbn.Location = New System.Drawing.Point(139, 5)
        Me.txtZeirishiho30JoKbn.Name = "txtZeirishiho30JoKbn"
        Me.txtZeirishiho30JoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiho30JoKbn.Size = New System.Drawing.Size(54, 29)
        Me.txtZeirishiho30JoKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho30JoKbn.TabIndex = 0
        Me.txtZeirishiho30JoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeirishiho30JoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeirishiho30JoKbn.Value = ""
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.leftTopRight
        Me.JalnorexLine71.LineWidth = 3
        Me.JalnorexLine71.Location = New System.Drawing.Point(3, 4)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(3, 31)
        Me.JalnorexLine71.TabIndex = 1341
        Me.JalnorexLine71.TabStop = False
        '
        'lblZeirishiho30Jo2
        '
        Appearance240.BorderColor = System.Drawing.Color.Black
        Appearance240.TextHAlignAsString = "Center"
        Appearance240.TextVAlignAsString = "Middle"
        Me.lblZeirishiho30Jo2.Appearance = Appearance240
        Me.lblZeirishiho30Jo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiho30Jo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiho30Jo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblZeirishiho30Jo2.JustifyFull = True
        Me.lblZeirishiho30Jo2.JustifyPaddingLeft = 10
        Me.lblZeirishiho30Jo2.JustifyPaddingRight = 10
        Me.lblZeirishiho30Jo2.Location = New System.Drawing.Point(5, 18)
        Me.lblZeirishiho30Jo2.Name = "lblZeirishiho30Jo2"
        Me.lblZeirishiho30Jo2.Size = New System.Drawing.Size(136, 16)
        Me.lblZeirishiho30Jo2.TabIndex = 1343
        Me.lblZeirishiho30Jo2.Text = "書面提出有"
        '
        'lblZeirishiho30Jo1
        '
        Appearance241.BorderColor = System.Drawing.Color.Black
        Appearance241.TextHAlignAsString = "Center"
        Appearance241.TextVAlignAsString = "Middle"
        Me.lblZeirishiho30Jo1.Appearance = Appearance241
        Me.lblZeirishiho30Jo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiho30Jo1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiho30Jo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblZeirishiho30Jo1.JustifyFull = True
        Me.lblZeirishiho30Jo1.JustifyPaddingLeft = 10
        Me.lblZeirishiho30Jo1.JustifyPaddingRight = 10
        Me.lblZeirishiho30Jo1.Location = New System.Drawing.Point(5, 7)
        Me.lblZeirishiho30Jo1.Name = "lblZeirishiho30Jo1"
        Me.lblZeirishiho30Jo1.Size = New System.Drawing.Size(136, 13)
        Me.lblZeirishiho30Jo1.TabIndex = 1342
        Me.lblZeirishiho30Jo1.Text = "税理士法 第30条の"
        '
        'lblZeirishiho33Jo2x2
        '
        Appearance262.BorderColor = System.Drawing.Color.Black
        Appearance262.TextHAlignAsString = "Center"
        Appearance262.TextVAlignAsString = "Middle"
        Me.lblZeirishiho33Jo2x2.Appearance = Appearance262
        Me.lblZeirishiho33Jo2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiho33Jo2x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiho33Jo2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblZeirishiho33Jo2x2.JustifyFull = True
        Me.lblZeirishiho33Jo2x2.JustifyPaddingLeft = 10
        Me.lblZeirishiho33Jo2x2.JustifyPaddingRight = 10
        Me.lblZeirishiho33Jo2x2.Location = New System.Drawing.Point(189, 18)
        Me.lblZeirishiho33Jo2x2.Name = "lblZeirishiho33Jo2x2"
        Me.lblZeirishiho33Jo2x2.Size = New System.Drawing.Size(135, 16)
        Me.lblZeirishiho33Jo2x2.TabIndex = 1344
        Me.lblZeirishiho33Jo2x2.Text = "書面提出有"
        '
        'lblZeirishiho33Jo2x1
        '
        Appearance261.BorderColor = System.Drawing.Color.Black
        Appearance261.TextHAlignAsString = "Center"
        Appearance261.TextVAlignAsString = "Middle"
        Me.lblZeirishiho33Jo2x1.Appearance = Appearance261
        Me.lblZeirishiho33Jo2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiho33Jo2x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiho33Jo2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblZeirishiho33Jo2x1.JustifyFull = True
        Me.lblZeirishiho33Jo2x1.JustifyPaddingLeft = 10
        Me.lblZeirishiho33Jo2x1.JustifyPaddingRight = 10
        Me.lblZeirishiho33Jo2x1.Location = New System.Drawing.Point(189, 7)
        Me.lblZeirishiho33Jo2x1.Name = "lblZeirishiho33Jo2x1"
        Me.lblZeirishiho33Jo2x1.Size = New System.Drawing.Size(135, 13)
        Me.lblZeirishiho33Jo2x1.TabIndex = 1340
        Me.lblZeirishiho33Jo2x1.Text = "税理士法第33条の2の"
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.rectangle
        Me.JalnorexLine75.LineWidth = 2
        Me.JalnorexLine75.Location = New System.Drawing.Point(3, 3)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(373, 33)
        Me.JalnorexLine75.TabIndex = 0
        Me.JalnorexLine75.TabStop = False
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.LightGray
        Me.lblTitle2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTitle2.IsEllipse = True
        Me.lblTitle2.Location = New System.Drawing.Point(797, 38)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(22, 22)
        Me.lblTitle2.TabIndex = 1821
        Me.lblTitle2.TabStop = False
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTitle3
        '
        Appearance268.TextVAlignAsString = "Middle"
        Me.lblTitle3.Appearance = Appearance268
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle3.Location = New System.Drawing.Point(798, 40)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(20, 20)
        Me.lblTitle3.TabIndex = 862
        Me.lblTitle3.Text = "簡"
        '
        'lblTitle4
        '
        Appearance270.TextVAlignAsString = "Middle"
        Me.lblTitle4.Appearance = Appearance270
        Me.lblTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle4.Location = New System.Drawing.Point(798, 61)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(20, 49)
        Me.lblTitle4.TabIndex = 861
        Me.lblTitle4.Text = "第一表"
        '
        'lblTitle1
        '
        Appearance242.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance242
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 48)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 860
        Me.lblTitle1.Text = "第３－(３)号様式"
        '
        'pnlZeimushoShoriran
        '
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine85)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine84)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblIchirenCode1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine55)
        Me.pnlZeimushoShoriran.Controls.Add(Me.chkFurikaeKeizokuKbn)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShidoDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine76)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui22)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui23)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui21)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtSeiriCode)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSeiriCode2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn32)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn31)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn22)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn21)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShidoDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblIchirenCode2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtYohi)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtShokan)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSeiriCode1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblYohi)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShokan)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblZeimushoShoriran)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine61)
        Me.pnlZeimushoShoriran.Location = New System.Drawing.Point(471, 129)
        Me.pnlZeimushoShoriran.Name = "pnlZeimushoShoriran"
        Me.pnlZeimushoShoriran.Size = New System.Drawing.Size(352, 277)
        Me.pnlZeimushoShoriran.TabIndex = 5
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.leftTopRight
        Me.JalnorexLine85.LineWidth = 3
        Me.JalnorexLine85.Location = New System.Drawing.Point(0, 3)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(3, 30)
        Me.JalnorexLine85.TabIndex = 1829
        Me.JalnorexLine85.TabStop = False
    End Sub

End Class
