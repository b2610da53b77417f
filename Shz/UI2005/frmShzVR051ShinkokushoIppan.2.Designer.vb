Partial Public Class frmShzVR051ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblZeirishiho30Jo2
        '
        Me.lblZeirishiho30Jo2.Size = New System.Drawing.Size(136, 16)
        Me.lblZeirishiho30Jo2.TabIndex = 1343
        Me.lblZeirishiho30Jo2.Text = "書面提出有"
        '
        'lblZeirishiho30Jo1
        '
        Appearance65.BorderColor = System.Drawing.Color.Black
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblZeirishiho30Jo1.Appearance = Appearance65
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
        Appearance66.BorderColor = System.Drawing.Color.Black
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblZeirishiho33Jo2x2.Appearance = Appearance66
        Me.lblZeirishiho33Jo2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiho33Jo2x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiho33Jo2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblZeirishiho33Jo2x2.JustifyFull = True
        Me.lblZeirishiho33Jo2x2.JustifyPaddingLeft = 10
        Me.lblZeirishiho33Jo2x2.JustifyPaddingRight = 10
        Me.lblZeirishiho33Jo2x2.Location = New System.Drawing.Point(192, 18)
        Me.lblZeirishiho33Jo2x2.Name = "lblZeirishiho33Jo2x2"
        Me.lblZeirishiho33Jo2x2.Size = New System.Drawing.Size(135, 16)
        Me.lblZeirishiho33Jo2x2.TabIndex = 1344
        Me.lblZeirishiho33Jo2x2.Text = "書面提出有"
        '
        'lblZeirishiho33Jo2x1
        '
        Appearance67.BorderColor = System.Drawing.Color.Black
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblZeirishiho33Jo2x1.Appearance = Appearance67
        Me.lblZeirishiho33Jo2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiho33Jo2x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiho33Jo2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblZeirishiho33Jo2x1.JustifyFull = True
        Me.lblZeirishiho33Jo2x1.JustifyPaddingLeft = 10
        Me.lblZeirishiho33Jo2x1.JustifyPaddingRight = 10
        Me.lblZeirishiho33Jo2x1.Location = New System.Drawing.Point(192, 7)
        Me.lblZeirishiho33Jo2x1.Name = "lblZeirishiho33Jo2x1"
        Me.lblZeirishiho33Jo2x1.Size = New System.Drawing.Size(135, 13)
        Me.lblZeirishiho33Jo2x1.TabIndex = 1340
        Me.lblZeirishiho33Jo2x1.Text = "税理士法第33条の2の"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(3, 3)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(379, 33)
        Me.JalnorexLine21.TabIndex = 0
        Me.JalnorexLine21.TabStop = False
        '
        'lblTitle2
        '
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance172
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(796, 8)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(20, 49)
        Me.lblTitle2.TabIndex = 860
        Me.lblTitle2.Text = "第一表"
        '
        'lblTitle1
        '
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance173
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 859
        Me.lblTitle1.Text = "第３－(１)号様式"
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
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine17)
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine105)
        Me.pnlZeirishiOin.Location = New System.Drawing.Point(429, 1216)
        Me.pnlZeirishiOin.Name = "pnlZeirishiOin"
        Me.pnlZeirishiOin.Size = New System.Drawing.Size(387, 91)
        Me.pnlZeirishiOin.TabIndex = 9
        '
        'lblZeirishiTel2
        '
        Appearance174.TextHAlignAsString = "Center"
        Appearance174.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel2.Appearance = Appearance174
        Me.lblZeirishiTel2.AutoSize = True
        Me.lblZeirishiTel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel2.Location = New System.Drawing.Point(361, 63)
        Me.lblZeirishiTel2.Name = "lblZeirishiTel2"
        Me.lblZeirishiTel2.Size = New System.Drawing.Size(13, 17)
        Me.lblZeirishiTel2.TabIndex = 1406
        Me.lblZeirishiTel2.Text = ")"
        '
        'txtZeirishiTel
        '
        Me.txtZeirishiTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtZeirishiTel.IsOverWrite = False
        Me.txtZeirishiTel.Location = New System.Drawing.Point(207, 61)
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
        Me.txtZeirishiName.Location = New System.Drawing.Point(39, 35)
        Me.txtZeirishiName.MaxHistoryCount = 0
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiName.Size = New System.Drawing.Size(332, 21)
        Me.txtZeirishiName.TabIndex = 1
        Me.txtZeirishiName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(39, 9)
        Me.txtJimushoName.MaxHistoryCount = 0
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(332, 21)
        Me.txtJimushoName.TabIndex = 0
        Me.txtJimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZeirishiTel1
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel1.Appearance = Appearance175
        Me.lblZeirishiTel1.AutoSize = True
        Me.lblZeirishiTel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel1.Location = New System.Drawing.Point(132, 63)
        Me.lblZeirishiTel1.Name = "lblZeirishiTel1"
        Me.lblZeirishiTel1.Size = New System.Drawing.Size(75, 17)
        Me.lblZeirishiTel1.TabIndex = 1218
        Me.lblZeirishiTel1.Text = "(電話番号"
        '
        'lblZeirishi2
        '
        Appearance176.BorderColor = System.Drawing.Color.Black
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblZeirishi2.Appearance = Appearance176
        Me.lblZeirishi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishi2.JustifyPaddingLeft = 10
        Me.lblZeirishi2.JustifyPaddingRight = 10
        Me.lblZeirishi2.Location = New System.Drawing.Point(19, 7)
        Me.lblZeirishi2.Name = "lblZeirishi2"
        Me.lblZeirishi2.Size = New System.Drawing.Size(11, 77)
        Me.lblZeirishi2.TabIndex = 1491
        Me.lblZeirishi2.Text = "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "名"
        '
        'lblZeirishi1
        '
        Appearance177.BorderColor = System.Drawing.Color.Black
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblZeirishi1.Appearance = Appearance177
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
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine17.Location = New System.Drawing.Point(5, 3)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(26, 83)
        Me.JalnorexLine17.TabIndex = 1415
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine105.LineType = Framework.UI.JalnorexLine.LineTypes.X
        Me.JalnorexLine105.LineWidth = 3
        Me.JalnorexLine105.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(379, 87)
        Me.JalnorexLine105.TabIndex = 0
        Me.JalnorexLine105.TabStop = False
        '
        'pnlZeimushoShoriran
        '
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblZeimushoShoriran)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine85)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine66)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine55)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine63)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine84)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine64)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui13)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShoryakuDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn32)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn31)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn22)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn21)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine47)
        Me.pnlZeimushoShoriran.Location = New System.Drawing.Point(471, 228)
        Me.pnlZeimushoShoriran.Name = "pnlZeimushoShoriran"
        Me.pnlZeimushoShoriran.Size = New System.Drawing.Size(352, 206)
        Me.pnlZeimushoShoriran.TabIndex = 4
        '
        'lblZeimushoShoriran
        '
        Appearance178.BorderColor = System.Drawing.Color.Black
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblZeimushoShoriran.Appearance = Appearance178
        Me.lblZeimushoShoriran.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimushoShoriran.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimushoShoriran.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoShoriran.Location = New System.Drawing.Point(3, 3)
        Me.lblZeimushoShoriran.Name = "lblZeimushoShoriran"
        Me.lblZeimushoShoriran.Size = New System.Drawing.Size(23, 201)
        Me.lblZeimushoShoriran.TabIndex = 1834
        Me.lblZeimushoShoriran.Text = "※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "務" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine85.LineWidth = 3
        Me.JalnorexLine85.Location = New System.Drawing.Point(348, 148)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(3, 56)
        Me.JalnorexLine85.TabIndex = 1833
        Me.JalnorexLine85.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine66.Location = New System.Drawing.Point(77, 100)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(148, 1)
        Me.JalnorexLine66.TabIndex = 1832
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine55.LineWidth = 3
        Me.JalnorexLine55.Location = New System.Drawing.Point(2, 203)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(348, 3)
        Me.JalnorexLine55.TabIndex = 1831
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine63.LineWidth = 3
        Me.JalnorexLine63.Location = New System.Drawing.Point(2, 1)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(348, 3)
        Me.JalnorexLine63.TabIndex = 1830
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine84.LineWidth = 3
        Me.JalnorexLine84.Location = New System.Drawing.Point(1, 2)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(3, 30)
        Me.JalnorexLine84.TabIndex = 1829
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine64.LineWidth = 3
        Me.JalnorexLine64.Location = New System.Drawing.Point(348, 2)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(3, 30)
        Me.JalnorexLine64.TabIndex = 1472
        Me.JalnorexLine64.TabStop = False
        '
        'lblMimotoKakunin
        '
        Appearance179.BorderColor = System.Drawing.Color.Black
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin.Appearance = Appearance179
        Me.lblMimotoKakunin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin.Location = New System.Drawing.Point(281, 117)
        Me.lblMimotoKakunin.Name = "lblMimotoKakunin"
        Me.lblMimotoKakunin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin.Size = New System.Drawing.Size(68, 35)
        Me.lblMimotoKakunin.TabIndex = 1427
        '
        'lblMimotoKakunin11
        '
        Appearance180.BorderColor = System.Drawing.Color.Black
        Appearance180.TextHAlignAsString = "Left"
        Appearance180.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin11.Appearance = Appearance180
        Me.lblMimotoKakunin11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin11.JustifyPaddingLeft = 5
        Me.lblMimotoKakunin11.JustifyPaddingRight = 5
        Me.lblMimotoKakunin11.Location = New System.Drawing.Point(289, 103)
        Me.lblMimotoKakunin11.Name = "lblMimotoKakunin11"
        Me.lblMimotoKakunin11.Size = New System.Drawing.Size(54, 14)
        Me.lblMimotoKakunin11.TabIndex = 1440
        Me.lblMimotoKakunin11.Text = "身元確認"
        '
        'lblKakuninShiyorui12
        '
        Appearance181.BorderColor = System.Drawing.Color.Black
        Appearance181.TextHAlignAsString = "Left"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui12.Appearance = Appearance181
        Me.lblKakuninShiyorui12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui12.JustifyFull = True
        Me.lblKakuninShiyorui12.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui12.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui12.Location = New System.Drawing.Point(157, 117)
        Me.lblKakuninShiyorui12.Name = "lblKakuninShiyorui12"
        Me.lblKakuninShiyorui12.Size = New System.Drawing.Size(125, 17)
        Me.lblKakuninShiyorui12.TabIndex = 1434
        Me.lblKakuninShiyorui12.Text = "通知カード・運転免許証"
        '
        'lblKakuninShiyorui13
        '
        Appearance182.BorderColor = System.Drawing.Color.Black
        Appearance182.TextHAlignAsString = "Left"
        Appearance182.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui13.Appearance = Appearance182
        Me.lblKakuninShiyorui13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui13.JustifyFull = True
        Me.lblKakuninShiyorui13.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui13.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui13.Location = New System.Drawing.Point(157, 132)
        Me.lblKakuninShiyorui13.Name = "lblKakuninShiyorui13"
        Me.lblKakuninShiyorui13.Size = New System.Drawing.Size(117, 17)
        Me.lblKakuninShiyorui13.TabIndex = 1433
        Me.lblKakuninShiyorui13.Text = "その他（                                                                           " & Global.Microsoft.VisualBasic.ChrW(12288) & "            " & Global.Microsoft.VisualBasic.ChrW(12288) & "                   " & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "   " & Global.Microsoft.VisualBasic.ChrW(12288) & "    " & Global.Microsoft.VisualBasic.ChrW(12288) & "）"
        '
        'lblKakuninShiyorui11
        '
        Appearance183.BorderColor = System.Drawing.Color.Black
        Appearance183.TextHAlignAsString = "Left"
        Appearance183.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui11.Appearance = Appearance183
        Me.lblKakuninShiyorui11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui11.JustifyFull = True
        Me.lblKakuninShiyorui11.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui11.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui11.Location = New System.Drawing.Point(157, 102)
        Me.lblKakuninShiyorui11.Name = "lblKakuninShiyorui11"
        Me.lblKakuninShiyorui11.Size = New System.Drawing.Size(97, 17)
        Me.lblKakuninShiyorui11.TabIndex = 1432
        Me.lblKakuninShiyorui11.Text = "個人番号カード"
        '
        'lblMimotoKakunin1
        '
        Appearance184.BorderColor = System.Drawing.Color.Black
        Appearance184.TextHAlignAsString = "Center"
        Appearance184.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin1.Appearance = Appearance184
        Me.lblMimotoKakunin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin1.Location = New System.Drawing.Point(281, 100)
        Me.lblMimotoKakunin1.Name = "lblMimotoKakunin1"
        Me.lblMimotoKakunin1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin1.Size = New System.Drawing.Size(68, 19)
        Me.lblMimotoKakunin1.TabIndex = 1428
        '
        'lblShoryakuDate2
        '
        Appearance185.BorderColor = System.Drawing.Color.Black
        Appearance185.TextHAlignAsString = "Center"
        Appearance185.TextVAlignAsString = "Middle"
        Me.lblShoryakuDate2.Appearance = Appearance185
        Me.lblShoryakuDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShoryakuDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShoryakuDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoryakuDate2.JustifyPaddingLeft = 10
        Me.lblShoryakuDate2.JustifyPaddingRight = 10
        Me.lblShoryakuDate2.Location = New System.Drawing.Point(155, 100)
        Me.lblShoryakuDate2.Name = "lblShoryakuDate2"
        Me.lblShoryakuDate2.Size = New System.Drawing.Size(127, 52)
        Me.lblShoryakuDate2.TabIndex = 1425
        '
        'lblTsushinHidukeran1
        '
        Appearance186.BorderColor = System.Drawing.Color.Black
        Appearance186.TextHAlignAsString = "Center"
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblTsushinHidukeran1.Appearance = Appearance186
        Me.lblTsushinHidukeran1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsushinHidukeran1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsushinHidukeran1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHidukeran1.JustifyPaddingLeft = 10
        Me.lblTsushinHidukeran1.JustifyPaddingRight = 10
        Me.lblTsushinHidukeran1.Location = New System.Drawing.Point(24, 100)
        Me.lblTsushinHidukeran1.Name = "lblTsushinHidukeran1"
        Me.lblTsushinHidukeran1.Size = New System.Drawing.Size(54, 52)
        Me.lblTsushinHidukeran1.TabIndex = 1421
        Me.lblTsushinHidukeran1.Text = "通信" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "日付印"
        '
        'lblShinkokuDate2
        '
        Appearance187.BorderColor = System.Drawing.Color.Black
        Appearance187.TextHAlignAsString = "Center"
        Appearance187.TextVAlignAsString = "Middle"
        Me.lblShinkokuDate2.Appearance = Appearance187
        Me.lblShinkokuDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDate2.JustifyPaddingLeft = 10
        Me.lblShinkokuDate2.JustifyPaddingRight = 10
        Me.lblShinkokuDate2.Location = New System.Drawing.Point(155, 49)
        Me.lblShinkokuDate2.Name = "lblShinkokuDate2"
        Me.lblShinkokuDate2.Size = New System.Drawing.Size(194, 52)
        Me.lblShinkokuDate2.TabIndex = 1259
        '
        'lblKbn32
        '
        Appearance188.BorderColor = System.Drawing.Color.Black
        Appearance188.TextHAlignAsString = "Center"
        Appearance188.TextVAlignAsString = "Middle"
        Me.lblKbn32.Appearance = Appearance188
        Me.lblKbn32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn32.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn32.JustifyPaddingLeft = 10
        Me.lblKbn32.JustifyPaddingRight = 10
        Me.lblKbn32.Location = New System.Drawing.Point(122, 168)
        Me.lblKbn32.Name = "lblKbn32"
        Me.lblKbn32.Size = New System.Drawing.Size(34, 36)
        Me.lblKbn32.TabIndex = 1257
        '
        'lblKbn31
        '
        Appearance189.BorderColor = System.Drawing.Color.Black
        Appearance189.TextHAlignAsString = "Center"
        Appearance189.TextVAlignAsString = "Middle"
        Me.lblKbn31.Appearance = Appearance189
        Me.lblKbn31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn31.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn31.JustifyPaddingLeft = 10
        Me.lblKbn31.JustifyPaddingRight = 10
        Me.lblKbn31.Location = New System.Drawing.Point(122, 151)
        Me.lblKbn31.Name = "lblKbn31"
        Me.lblKbn31.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn31.TabIndex = 1256
        Me.lblKbn31.Text = "区分3"
        '
        'lblKbn22
        '
        Appearance190.BorderColor = System.Drawing.Color.Black
        Appearance190.TextHAlignAsString = "Center"
        Appearance190.TextVAlignAsString = "Middle"
        Me.lblKbn22.Appearance = Appearance190
        Me.lblKbn22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn22.JustifyPaddingLeft = 10
        Me.lblKbn22.JustifyPaddingRight = 10
        Me.lblKbn22.Location = New System.Drawing.Point(89, 168)
        Me.lblKbn22.Name = "lblKbn22"
        Me.lblKbn22.Size = New System.Drawing.Size(34, 36)
        Me.lblKbn22.TabIndex = 1255
        '
        'lblKbn21
        '
        Appearance191.BorderColor = System.Drawing.Color.Black
        Appearance191.TextHAlignAsString = "Center"
        Appearance191.TextVAlignAsString = "Middle"
        Me.lblKbn21.Appearance = Appearance191
        Me.lblKbn21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn21.JustifyPaddingLeft = 10
        Me.lblKbn21.JustifyPaddingRight = 10
        Me.lblKbn21.Location = New System.Drawing.Point(89, 151)
        Me.lblKbn21.Name = "lblKbn21"
        Me.lblKbn21.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn21.TabIndex = 1254
        Me.lblKbn21.Text = "区分2"
        '
        'lblKbn12
        '
        Appearance192.BorderColor = System.Drawing.Color.Black
        Appearance192.TextHAlignAsString = "Center"
        Appearance192.TextVAlignAsString = "Middle"
        Me.lblKbn12.Appearance = Appearance192
        Me.lblKbn12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn12.JustifyPaddingLeft = 10
        Me.lblKbn12.JustifyPaddingRight = 10
        Me.lblKbn12.Location = New System.Drawing.Point(56, 168)
        Me.lblKbn12.Name = "lblKbn12"
        Me.lblKbn12.Size = New System.Drawing.Size(34, 36)
        Me.lblKbn12.TabIndex = 1253
        '
        'lblKbn11
        '
        Appearance193.BorderColor = System.Drawing.Color.Black
        Appearance193.TextHAlignAsString = "Center"
        Appearance193.TextVAlignAsString = "Middle"
        Me.lblKbn11.Appearance = Appearance193
        Me.lblKbn11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn11.JustifyPaddingLeft = 10
        Me.lblKbn11.JustifyPaddingRight = 10
        Me.lblKbn11.Location = New System.Drawing.Point(56, 151)
        Me.lblKbn11.Name = "lblKbn11"
        Me.lblKbn11.Size = New System.Drawing.Size(35, 18)
        Me.lblKbn11.TabIndex = 1252
        Me.lblKbn11.Text = "区分1"
        '
        'lblSodan2
        '
        Appearance194.BorderColor = System.Drawing.Color.Black
        Appearance194.TextHAlignAsString = "Center"
        Appearance194.TextVAlignAsString = "Middle"
        Me.lblSodan2.Appearance = Appearance194
        Me.lblSodan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSodan2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSodan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSodan2.JustifyPaddingLeft = 10
        Me.lblSodan2.JustifyPaddingRight = 10
        Me.lblSodan2.Location = New System.Drawing.Point(24, 168)
        Me.lblSodan2.Name = "lblSodan2"
        Me.lblSodan2.Size = New System.Drawing.Size(33, 36)
        Me.lblSodan2.TabIndex = 1251

    End Sub

End Class
