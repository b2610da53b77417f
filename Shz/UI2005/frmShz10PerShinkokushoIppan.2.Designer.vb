Option Strict Off
Option Explicit On
Partial Class frmShz10PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12_2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexLine57.LineWidth = 3
        Me.JalnorexLine57.Location = New System.Drawing.Point(13, 2)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(429, 35)
        Me.JalnorexLine57.TabIndex = 0
        Me.JalnorexLine57.TabStop = False
        'pnlZeirishiho
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine26)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine20)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine18)
        Me.pnlZeirishiho.Controls.Add(Me.txtZeirishiho33Jo2Kbn)
        Me.pnlZeirishiho.Controls.Add(Me.txtZeirishiho30JoKbn)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine54)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho30Jo2)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho30Jo1)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho33Jo2x2)
        Me.pnlZeirishiho.Controls.Add(Me.lblZeirishiho33Jo2x1)
        Me.pnlZeirishiho.Controls.Add(Me.JalnorexLine21)
        Me.pnlZeirishiho.Location = New System.Drawing.Point(429, 1278)
        Me.pnlZeirishiho.Name = "pnlZeirishiho"
        Me.pnlZeirishiho.Size = New System.Drawing.Size(388, 39)
        Me.pnlZeirishiho.TabIndex = 10
        'JalnorexLine26
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.LineWidth = 3
        Me.JalnorexLine26.Location = New System.Drawing.Point(379, 4)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(3, 31)
        Me.JalnorexLine26.TabIndex = 862
        Me.JalnorexLine26.TabStop = False
        'JalnorexLine20
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.LineWidth = 3
        Me.JalnorexLine20.Location = New System.Drawing.Point(4, 3)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(376, 3)
        Me.JalnorexLine20.TabIndex = 1240
        Me.JalnorexLine20.TabStop = False
        'JalnorexLine18
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(5, 33)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(377, 2)
        Me.JalnorexLine18.TabIndex = 862
        Me.JalnorexLine18.TabStop = False
        'txtZeirishiho33Jo2Kbn
        Me.txtZeirishiho33Jo2Kbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeirishiho33Jo2Kbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho33Jo2Kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtZeirishiho33Jo2Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtZeirishiho33Jo2Kbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeirishiho33Jo2Kbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "False", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "True", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.txtZeirishiho33Jo2Kbn.Location = New System.Drawing.Point(326, 5)
        Me.txtZeirishiho33Jo2Kbn.Name = "txtZeirishiho33Jo2Kbn"
        Me.txtZeirishiho33Jo2Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtZeirishiho33Jo2Kbn.Size = New System.Drawing.Size(54, 29)
        Me.txtZeirishiho33Jo2Kbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho33Jo2Kbn.TabIndex = 1
        Me.txtZeirishiho33Jo2Kbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeirishiho33Jo2Kbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeirishiho33Jo2Kbn.Value = ""
        'txtZeirishiho30JoKbn
        Me.txtZeirishiho30JoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeirishiho30JoKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.ShowAlways, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho30JoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtZeirishiho30JoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtZeirishiho30JoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeirishiho30JoKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "False", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "True", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.txtZeirishiho30JoKbn.Location = New System.Drawing.Point(142, 5)
        Me.txtZeirishiho30JoKbn.Name = "txtZeirishiho30JoKbn"
        Me.txtZeirishiho30JoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtZeirishiho30JoKbn.Size = New System.Drawing.Size(54, 29)
        Me.txtZeirishiho30JoKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiho30JoKbn.TabIndex = 0
        Me.txtZeirishiho30JoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeirishiho30JoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeirishiho30JoKbn.Value = ""
        'JalnorexLine54
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.LineWidth = 3
        Me.JalnorexLine54.Location = New System.Drawing.Point(3, 4)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(3, 31)
        Me.JalnorexLine54.TabIndex = 1341
        Me.JalnorexLine54.TabStop = False
        'lblZeirishiho30Jo2
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblZeirishiho30Jo2.Appearance = Appearance1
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
        'lblZeirishiho30Jo1
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblZeirishiho30Jo1.Appearance = Appearance12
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
        'lblZeirishiho33Jo2x2
        Appearance16.BorderColor = System.Drawing.Color.Black
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblZeirishiho33Jo2x2.Appearance = Appearance16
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
        'lblZeirishiho33Jo2x1
        Appearance34.BorderColor = System.Drawing.Color.Black
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblZeirishiho33Jo2x1.Appearance = Appearance34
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
        'JalnorexLine21
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(3, 3)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(379, 33)
        Me.JalnorexLine21.TabIndex = 0
        Me.JalnorexLine21.TabStop = False
        'lblTitle2
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance35
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(802, 48)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(20, 49)
        Me.lblTitle2.TabIndex = 860
        Me.lblTitle2.Text = "第一表"
        'lblTitle1
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance27
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 48)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 859
        Me.lblTitle1.Text = "第３－(１)号様式"
        'pnlZeirishiOin
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishiTel2)
        Me.pnlZeirishiOin.Controls.Add(Me.txtZeirishiTel)
        Me.pnlZeirishiOin.Controls.Add(Me.txtZeirishiName)
        Me.pnlZeirishiOin.Controls.Add(Me.txtJimushoName)
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishiTel1)
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishi2)
        Me.pnlZeirishiOin.Controls.Add(Me.lblZeirishi1)
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine17)
        Me.pnlZeirishiOin.Controls.Add(Me.JalnorexLine105)
        Me.pnlZeirishiOin.Location = New System.Drawing.Point(429, 1186)
        Me.pnlZeirishiOin.Name = "pnlZeirishiOin"
        Me.pnlZeirishiOin.Size = New System.Drawing.Size(387, 91)
        Me.pnlZeirishiOin.TabIndex = 9
        'lblZeirishiTel2
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel2.Appearance = Appearance47
        Me.lblZeirishiTel2.AutoSize = True
        Me.lblZeirishiTel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel2.Location = New System.Drawing.Point(361, 63)
        Me.lblZeirishiTel2.Name = "lblZeirishiTel2"
        Me.lblZeirishiTel2.Size = New System.Drawing.Size(13, 17)
        Me.lblZeirishiTel2.TabIndex = 1406
        Me.lblZeirishiTel2.Text = ")"
        'txtZeirishiTel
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
        'txtZeirishiName
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(39, 35)
        Me.txtZeirishiName.MaxHistoryCount = 0
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtZeirishiName.Size = New System.Drawing.Size(332, 21)
        Me.txtZeirishiName.TabIndex = 1
        Me.txtZeirishiName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        'txtJimushoName
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(39, 9)
        Me.txtJimushoName.MaxHistoryCount = 0
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtJimushoName.Size = New System.Drawing.Size(332, 21)
        Me.txtJimushoName.TabIndex = 0
        Me.txtJimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        'lblZeirishiTel1
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblZeirishiTel1.Appearance = Appearance4
        Me.lblZeirishiTel1.AutoSize = True
        Me.lblZeirishiTel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishiTel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel1.Location = New System.Drawing.Point(132, 63)
        Me.lblZeirishiTel1.Name = "lblZeirishiTel1"
        Me.lblZeirishiTel1.Size = New System.Drawing.Size(75, 17)
        Me.lblZeirishiTel1.TabIndex = 1218
        Me.lblZeirishiTel1.Text = "(電話番号"
        'lblZeirishi2
        Appearance49.BorderColor = System.Drawing.Color.Black
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblZeirishi2.Appearance = Appearance49
        Me.lblZeirishi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishi2.JustifyPaddingLeft = 10
        Me.lblZeirishi2.JustifyPaddingRight = 10
        Me.lblZeirishi2.Location = New System.Drawing.Point(19, 7)
        Me.lblZeirishi2.Name = "lblZeirishi2"
        Me.lblZeirishi2.Size = New System.Drawing.Size(11, 77)
        Me.lblZeirishi2.TabIndex = 1491
        Me.lblZeirishi2.Text = "署" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "名"
        'lblZeirishi1
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblZeirishi1.Appearance = Appearance2
        Me.lblZeirishi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeirishi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishi1.JustifyPaddingLeft = 10
        Me.lblZeirishi1.JustifyPaddingRight = 10
        Me.lblZeirishi1.Location = New System.Drawing.Point(8, 7)
        Me.lblZeirishi1.Name = "lblZeirishi1"
        Me.lblZeirishi1.Size = New System.Drawing.Size(11, 78)
        Me.lblZeirishi1.TabIndex = 1414
        Me.lblZeirishi1.Text = "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "士"
        'JalnorexLine17
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine17.Location = New System.Drawing.Point(5, 3)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(26, 83)
        Me.JalnorexLine17.TabIndex = 1415
        Me.JalnorexLine17.TabStop = False
        'JalnorexLine105
        Me.JalnorexLine105.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine105.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine105.LineWidth = 3
        Me.JalnorexLine105.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(379, 87)
        Me.JalnorexLine105.TabIndex = 0
        Me.JalnorexLine105.TabStop = False
        'pnlZeimushoShoriran
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine84)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine64)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine55)
        Me.pnlZeimushoShoriran.Controls.Add(Me.chkFurikaeKeizokuKbn)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShidoDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui13)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblMimotoKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakuninShiyorui1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShoryakuDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKakunin1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblTsushinHidukeran1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtSeiriCode)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSeiriCode2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn32)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn31)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn22)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn21)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn12)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKbn11)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSodan1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShidoDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblKyokuShitei1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblChoShitei)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShido1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblIchirenCode2)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuKbn1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShinkokuDate1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtYohi)
        Me.pnlZeimushoShoriran.Controls.Add(Me.txtShokan)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblSeiriCode1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblYohi)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblShokan)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblIchirenCode1)
        Me.pnlZeimushoShoriran.Controls.Add(Me.lblZeimushoShoriran)
        Me.pnlZeimushoShoriran.Controls.Add(Me.JalnorexLine47)
        Me.pnlZeimushoShoriran.Location = New System.Drawing.Point(471, 130)
        Me.pnlZeimushoShoriran.Name = "pnlZeimushoShoriran"
        Me.pnlZeimushoShoriran.Size = New System.Drawing.Size(352, 276)
        Me.pnlZeimushoShoriran.TabIndex = 4
        'JalnorexLine84
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine84.LineWidth = 3
        Me.JalnorexLine84.Location = New System.Drawing.Point(1, 2)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(3, 30)
        Me.JalnorexLine84.TabIndex = 1829
        Me.JalnorexLine84.TabStop = False
        'JalnorexLine64
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.LineWidth = 3
        Me.JalnorexLine64.Location = New System.Drawing.Point(348, 2)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(3, 30)
        Me.JalnorexLine64.TabIndex = 1472
        Me.JalnorexLine64.TabStop = False
        'lblMimotoKakunin
        Appearance51.BorderColor = System.Drawing.Color.Black
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin.Appearance = Appearance51
        Me.lblMimotoKakunin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin.Location = New System.Drawing.Point(307, 194)
        Me.lblMimotoKakunin.Name = "lblMimotoKakunin"
        Me.lblMimotoKakunin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin.Size = New System.Drawing.Size(42, 28)
        Me.lblMimotoKakunin.TabIndex = 1427
        'JalnorexLine55
        Me.JalnorexLine55.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.Location = New System.Drawing.Point(31, 3)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine55.TabIndex = 1377
        Me.JalnorexLine55.TabStop = False
        'chkFurikaeKeizokuKbn
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance7.FontData.SizeInPoints = 11.0!
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.chkFurikaeKeizokuKbn.Appearance = Appearance7
        Me.chkFurikaeKeizokuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkFurikaeKeizokuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkFurikaeKeizokuKbn.Location = New System.Drawing.Point(10, 5)
        Me.chkFurikaeKeizokuKbn.Name = "chkFurikaeKeizokuKbn"
        Me.chkFurikaeKeizokuKbn.Size = New System.Drawing.Size(296, 25)
        Me.chkFurikaeKeizokuKbn.TabIndex = 0
        Me.chkFurikaeKeizokuKbn.Text = "（個  人  の  方）   振  替  継  続  希  望"
        'lblShidoDate2
        Appearance54.BorderColor = System.Drawing.Color.Black
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblShidoDate2.Appearance = Appearance54
        Me.lblShidoDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShidoDate2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShidoDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShidoDate2.JustifyPaddingLeft = 10
        Me.lblShidoDate2.JustifyPaddingRight = 10
        Me.lblShidoDate2.Location = New System.Drawing.Point(24, 238)
        Me.lblShidoDate2.Name = "lblShidoDate2"
        Me.lblShidoDate2.Size = New System.Drawing.Size(194, 34)
        Me.lblShidoDate2.TabIndex = 1442
        'lblMimotoKakunin12
        Appearance55.BorderColor = System.Drawing.Color.Black
        Appearance55.TextHAlignAsString = "Left"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin12.Appearance = Appearance55
        Me.lblMimotoKakunin12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin12.JustifyFull = True
        Me.lblMimotoKakunin12.JustifyPaddingLeft = 5
        Me.lblMimotoKakunin12.JustifyPaddingRight = 5
        Me.lblMimotoKakunin12.Location = New System.Drawing.Point(309, 180)
        Me.lblMimotoKakunin12.Name = "lblMimotoKakunin12"
        Me.lblMimotoKakunin12.Size = New System.Drawing.Size(38, 15)
        Me.lblMimotoKakunin12.TabIndex = 1441
        Me.lblMimotoKakunin12.Text = "確認"
        'lblMimotoKakunin11
        Appearance52.BorderColor = System.Drawing.Color.Black
        Appearance52.TextHAlignAsString = "Left"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin11.Appearance = Appearance52
        Me.lblMimotoKakunin11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin11.JustifyFull = True
        Me.lblMimotoKakunin11.JustifyPaddingLeft = 5
        Me.lblMimotoKakunin11.JustifyPaddingRight = 5
        Me.lblMimotoKakunin11.Location = New System.Drawing.Point(309, 167)
        Me.lblMimotoKakunin11.Name = "lblMimotoKakunin11"
        Me.lblMimotoKakunin11.Size = New System.Drawing.Size(37, 14)
        Me.lblMimotoKakunin11.TabIndex = 1440
        Me.lblMimotoKakunin11.Text = "身元"
        'lblKakuninShiyorui12
        Appearance12_2.BorderColor = System.Drawing.Color.Black
        Appearance12_2.TextHAlignAsString = "Left"
        Appearance12_2.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui12.Appearance = Appearance12_2
        Me.lblKakuninShiyorui12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui12.JustifyFull = True
        Me.lblKakuninShiyorui12.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui12.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui12.Location = New System.Drawing.Point(189, 186)
        Me.lblKakuninShiyorui12.Name = "lblKakuninShiyorui12"
        Me.lblKakuninShiyorui12.Size = New System.Drawing.Size(117, 17)
        Me.lblKakuninShiyorui12.TabIndex = 1434
        Me.lblKakuninShiyorui12.Text = "通知カード・運転免許証"
        'lblKakuninShiyorui13
        Appearance57.BorderColor = System.Drawing.Color.Black
        Appearance57.TextHAlignAsString = "Left"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui13.Appearance = Appearance57
        Me.lblKakuninShiyorui13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui13.JustifyFull = True
        Me.lblKakuninShiyorui13.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui13.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui13.Location = New System.Drawing.Point(189, 203)
        Me.lblKakuninShiyorui13.Name = "lblKakuninShiyorui13"
        Me.lblKakuninShiyorui13.Size = New System.Drawing.Size(117, 17)
        Me.lblKakuninShiyorui13.TabIndex = 1433
        Me.lblKakuninShiyorui13.Text = "その他（                                                                           　            　                   　　   　    　）"
        'lblKakuninShiyorui11
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKakuninShiyorui11.Appearance = Appearance6
        Me.lblKakuninShiyorui11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuninShiyorui11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninShiyorui11.JustifyFull = True
        Me.lblKakuninShiyorui11.JustifyPaddingLeft = 5
        Me.lblKakuninShiyorui11.JustifyPaddingRight = 5
        Me.lblKakuninShiyorui11.Location = New System.Drawing.Point(189, 168)
        Me.lblKakuninShiyorui11.Name = "lblKakuninShiyorui11"
        Me.lblKakuninShiyorui11.Size = New System.Drawing.Size(97, 17)
        Me.lblKakuninShiyorui11.TabIndex = 1432
        Me.lblKakuninShiyorui11.Text = "個人番号カード"
        'lblMimotoKakunin1
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblMimotoKakunin1.Appearance = Appearance3
        Me.lblMimotoKakunin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMimotoKakunin1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMimotoKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMimotoKakunin1.Location = New System.Drawing.Point(307, 165)
        Me.lblMimotoKakunin1.Name = "lblMimotoKakunin1"
        Me.lblMimotoKakunin1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMimotoKakunin1.Size = New System.Drawing.Size(42, 30)
    End Sub
End Class
