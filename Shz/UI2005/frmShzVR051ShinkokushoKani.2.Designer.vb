Partial Class frmShzVR051ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblZeirishi2.Location = New System.Drawing.Point(19, 7)
        Me.lblZeirishi2.Name = "lblZeirishi2"
        Me.lblZeirishi2.Size = New System.Drawing.Size(11, 78)
        Me.lblZeirishi2.TabIndex = 1491
        Me.lblZeirishi2.Text = "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "名"
        Appearance85.BorderColor = System.Drawing.Color.Black
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblZeirishi1.Appearance = Appearance85
        Me.lblZeirishi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishi1.JustifyPaddingLeft = 10
        Me.lblZeirishi1.JustifyPaddingRight = 10
        Me.lblZeirishi1.Location = New System.Drawing.Point(8, 7)
        Me.lblZeirishi1.Name = "lblZeirishi1"
        Me.lblZeirishi1.Size = New System.Drawing.Size(11, 78)
        Me.lblZeirishi1.TabIndex = 1414
        Me.lblZeirishi1.Text = "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "士"
        Me.JalnorexLine81.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine81.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine81.Location = New System.Drawing.Point(5, 3)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(26, 83)
        Me.JalnorexLine81.TabIndex = 1365
        Me.JalnorexLine81.TabStop = False
        Me.JalnorexLine105.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine105.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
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
        Me.pnlRangaiLower.Location = New System.Drawing.Point(8, 1362)
        Me.pnlRangaiLower.Name = "pnlRangaiLower"
        Me.pnlRangaiLower.Size = New System.Drawing.Size(496, 56)
        Me.pnlRangaiLower.TabIndex = 12
        '
        'txtRangaiLower2
        '
        Me.txtRangaiLower2.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightInner, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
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
        Appearance91.BorderColor = System.Drawing.Color.Black
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblRangaiLower2.Appearance = Appearance91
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
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine50.Location = New System.Drawing.Point(95, 28)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine50.TabIndex = 1
        Me.JalnorexLine50.TabStop = False
        '
        'txtRangaiLower1
        '
        Me.txtRangaiLower1.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightInner, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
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
        Appearance98.BorderColor = System.Drawing.Color.Black
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblRangaiLower1.Appearance = Appearance98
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
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine31.Location = New System.Drawing.Point(95, 4)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(397, 25)
        Me.JalnorexLine31.TabIndex = 1242
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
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
        Me.pnlZeirishiho.Location = New System.Drawing.Point(432, 1321)
        Me.pnlZeirishiho.Name = "pnlZeirishiho"
        Me.pnlZeirishiho.Size = New System.Drawing.Size(382, 39)
        Me.pnlZeirishiho.TabIndex = 11
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine74.LineWidth = 3
        Me.JalnorexLine74.Location = New System.Drawing.Point(373, 3)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(3, 31)
        Me.JalnorexLine74.TabIndex = 862
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine73.LineWidth = 3
        Me.JalnorexLine73.Location = New System.Drawing.Point(4, 3)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(370, 3)
        Me.JalnorexLine73.TabIndex = 1240
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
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
        Me.txtZeirishiho33Jo2Kbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInner, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho33Jo2Kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtZeirishiho33Jo2Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtZeirishiho33Jo2Kbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "False", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "True", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.txtZeirishiho33Jo2Kbn.Location = New System.Drawing.Point(320, 5)
        Me.txtZeirishiho33Jo2Kbn.Name = "txtZeirishiho33Jo2Kbn"
        Me.txtZeirishiho33Jo2Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiho33Jo2Kbn.Size = New System.Drawing.Size(54, 29)
        Me.txtZeirishiho33Jo2Kbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInner, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho33Jo2Kbn.TabIndex = 1
        Me.txtZeirishiho33Jo2Kbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeirishiho33Jo2Kbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeirishiho33Jo2Kbn.Value = ""
        '
        'txtZeirishiho30JoKbn
        '
        Me.txtZeirishiho30JoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeirishiho30JoKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInner, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho30JoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtZeirishiho30JoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtZeirishiho30JoKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "False", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "True", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.txtZeirishiho30JoKbn.Location = New System.Drawing.Point(139, 5)
        Me.txtZeirishiho30JoKbn.Name = "txtZeirishiho30JoKbn"
        Me.txtZeirishiho30JoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiho30JoKbn.Size = New System.Drawing.Size(54, 29)
        Me.txtZeirishiho30JoKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInner, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho30JoKbn.TabIndex = 0
        Me.txtZeirishiho30JoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeirishiho30JoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeirishiho30JoKbn.Value = ""
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine71.LineWidth = 3
        Me.JalnorexLine71.Location = New System.Drawing.Point(3, 4)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(3, 31)
        Me.JalnorexLine71.TabIndex = 1341
        Me.JalnorexLine71.TabStop = False
        '
        'lblZeirishiho30Jo2
        '
        Appearance89.BorderColor = System.Drawing.Color.Black
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblZeirishiho30Jo2.Appearance = Appearance89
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
        Appearance86.BorderColor = System.Drawing.Color.Black
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblZeirishiho30Jo1.Appearance = Appearance86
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
        Appearance95.BorderColor = System.Drawing.Color.Black
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblZeirishiho33Jo2x2.Appearance = Appearance95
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
        Appearance94.BorderColor = System.Drawing.Color.Black
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblZeirishiho33Jo2x1.Appearance = Appearance94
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
        Me.JalnorexLine75.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine75.LineWidth = 2
        Me.JalnorexLine75.Location = New System.Drawing.Point(3, 3)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(373, 33)
        Me.JalnorexLine75.TabIndex = 0
        Me.JalnorexLine75.TabStop = False
        '
        'lblTitle4
        '
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblTitle4.Appearance = Appearance87
        Me.lblTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle4.Location = New System.Drawing.Point(796, 29)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(20, 49)
        Me.lblTitle4.TabIndex = 861
        Me.lblTitle4.Text = "第一表"
        '
        'lblTitle1
        '
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance104
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 860
        Me.lblTitle1.Text = "第３－(３)号様式"
        '
        'pnlZeimushoShoriran
        '
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine102)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine101)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui23)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui22)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui21)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine100)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine88)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine86)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine85)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine84)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine76)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn32)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn31)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn22)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn21)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblZeimushoShoriran)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine61)
        Me.pnlZeimushoShoriran.Location = New System.Drawing.Point(471, 228)
        Me.pnlZeimushoShoriran.Name = "pnlZeimushoShoriran"
        Me.pnlZeimushoShoriran.Size = New System.Drawing.Size(352, 206)
        Me.pnlZeimushoShoriran.TabIndex = 5
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine102.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine102.Location = New System.Drawing.Point(155, 50)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(193, 52)
        Me.JalnorexLine102.TabIndex = 1837
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine101.Location = New System.Drawing.Point(281, 119)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(67, 34)
        Me.JalnorexLine101.TabIndex = 1836
        Me.JalnorexLine101.TabStop = False
        '
        'lblKakuninShiyorui23
        '
        Appearance100.BorderColor = System.Drawing.Color.Black
        Appearance100.TextHAlignAsString = "Left"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui23.Appearance = Appearance100
        Me.lblKakuninShiyorui23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui23.JustifyFull = True
        Me.lblKakuninShiyorui23.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui23.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui23.Location = New System.Drawing.Point(157, 134)
        Me.lblKakuninShiyorui23.Name = "lblKakuninShiyorui23"
        Me.lblKakuninShiyorui23.Size = New System.Drawing.Size(117, 17)
        Me.lblKakuninShiyorui23.TabIndex = 1436
        Me.lblKakuninShiyorui23.Text = "その他（                                                                           　" &
    "            　                   　　   　    　）"
        '
        'lblKakuninShiyorui22
        '
        Appearance97.BorderColor = System.Drawing.Color.Black
        Appearance97.TextHAlignAsString = "Left"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui22.Appearance = Appearance97
        Me.lblKakuninShiyorui22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui22.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui22.JustifyFull = True
        Me.lblKakuninShiyorui22.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui22.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui22.Location = New System.Drawing.Point(157, 119)
        Me.lblKakuninShiyorui22.Name = "lblKakuninShiyorui22"
        Me.lblKakuninShiyorui22.Size = New System.Drawing.Size(117, 17)
        Me.lblKakuninShiyorui22.TabIndex = 1437
        Me.lblKakuninShiyorui22.Text = "通知カード・運転免許証"
        '
        'lblKakuninShiyorui21
        '
        Appearance96.BorderColor = System.Drawing.Color.Black
        Appearance96.TextHAlignAsString = "Left"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui21.Appearance = Appearance96
        Me.lblKakuninShiyorui21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui21.JustifyFull = True
        Me.lblKakuninShiyorui21.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui21.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui21.Location = New System.Drawing.Point(157, 103)
        Me.lblKakuninShiyorui21.Name = "lblKakuninShiyorui21"
        Me.lblKakuninShiyorui21.Size = New System.Drawing.Size(97, 17)
        Me.lblKakuninShiyorui21.TabIndex = 1435
        Me.lblKakuninShiyorui21.Text = "個人番号カード"
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine100.Location = New System.Drawing.Point(155, 101)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(127, 52)
        Me.JalnorexLine100.TabIndex = 1835
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine88.Location = New System.Drawing.Point(74, 101)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(148, 1)
        Me.JalnorexLine88.TabIndex = 1833
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine86.LineWidth = 3
        Me.JalnorexLine86.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(350, 3)
        Me.JalnorexLine86.TabIndex = 1831
        Me.JalnorexLine86.TabStop = False
        Me.JalnorexLine86.Text = "6"
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine85.LineWidth = 3
        Me.JalnorexLine85.Location = New System.Drawing.Point(0, 3)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(3, 30)
        Me.JalnorexLine85.TabIndex = 1829
        Me.JalnorexLine85.TabStop = False
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine84.LineWidth = 3
        Me.JalnorexLine84.Location = New System.Drawing.Point(347, 4)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(3, 90)
        Me.JalnorexLine84.TabIndex = 1828
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine76.LineWidth = 2
        Me.JalnorexLine76.Location = New System.Drawing.Point(347, 89)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(2, 31)
        Me.JalnorexLine76.TabIndex = 1824
        Me.JalnorexLine76.TabStop = False
        '
        'lblMimotoKakunin11
        '
        Appearance93.BorderColor = System.Drawing.Color.Black
        Appearance93.TextHAlignAsString = "Left"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin11.Appearance = Appearance93
        Me.lblMimotoKakunin11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin11.JustifyPaddingLeft = 5
        Me.lblMimotoKakunin11.JustifyPaddingRight = 5
        Me.lblMimotoKakunin11.Location = New System.Drawing.Point(289, 104)
        Me.lblMimotoKakunin11.Name = "lblMimotoKakunin11"
        Me.lblMimotoKakunin11.Size = New System.Drawing.Size(54, 14)
        Me.lblMimotoKakunin11.TabIndex = 1442
        Me.lblMimotoKakunin11.Text = "身元確認"
        '
        'lblMimotoKakunin1
        '
        Appearance90.BorderColor = System.Drawing.Color.Black
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin1.Appearance = Appearance90
        Me.lblMimotoKakunin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin1.Location = New System.Drawing.Point(281, 101)
        Me.lblMimotoKakunin1.Name = "lblMimotoKakunin1"
        Me.lblMimotoKakunin1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin1.Size = New System.Drawing.Size(68, 19)
        Me.lblMimotoKakunin1.TabIndex = 1439
        '
        'lblMimotoKakunin2
        '
        Appearance92.BorderColor = System.Drawing.Color.Black
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin2.Appearance = Appearance92
        Me.lblMimotoKakunin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin2.Location = New System.Drawing.Point(155, 152)
        Me.lblMimotoKakunin2.Name = "lblMimotoKakunin2"
        Me.lblMimotoKakunin2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin2.Size = New System.Drawing.Size(193, 52)
        Me.lblMimotoKakunin2.TabIndex = 1438
        '
        'lblKbn32
        '
        Appearance88.BorderColor = System.Drawing.Color.Black
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblKbn32.Appearance = Appearance88
        Me.lblKbn32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn32.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn32.JustifyPaddingLeft = 10
        Me.lblKbn32.JustifyPaddingRight = 10
        Me.lblKbn32.Location = New System.Drawing.Point(122, 169)
        Me.lblKbn32.Name = "lblKbn32"
        Me.lblKbn32.Size = New System.Drawing.Size(34, 35)
        Me.lblKbn32.TabIndex = 1257
        '
        'lblKbn31
        '
        Appearance105.BorderColor = System.Drawing.Color.Black
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblKbn31.Appearance = Appearance105
        Me.lblKbn31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn31.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn31.JustifyPaddingLeft = 10
        Me.lblKbn31.JustifyPaddingRight = 10
        Me.lblKbn31.Location = New System.Drawing.Point(122, 152)
        Me.lblKbn31.Name = "lblKbn31"
        Me.lblKbn31.Size = New System.Drawing.Size(34, 18)
        Me.lblKbn31.TabIndex = 1256
    End Sub
End Class
