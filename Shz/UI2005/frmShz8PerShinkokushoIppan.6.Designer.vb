Imports Jalnorex.Ixvorio.Framework.UI
Partial Class frmShz8PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtYagoFurigana
        '
        Me.txtYagoFurigana.MaxHistoryCount = 0
        Me.txtYagoFurigana.MaxLength = 40
        Me.txtYagoFurigana.Name = "txtYagoFurigana"
        Me.txtYagoFurigana.ReadOnly = True
        Me.txtYagoFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYagoFurigana.Size = New System.Drawing.Size(332, 19)
        Me.txtYagoFurigana.TabIndex = 6
        Me.txtYagoFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtYagoFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNozeichiAddress1
        '
        Me.txtNozeichiAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress1.Location = New System.Drawing.Point(102, 60)
        Me.txtNozeichiAddress1.MaxHistoryCount = 0
        Me.txtNozeichiAddress1.MaxLength = 40
        Me.txtNozeichiAddress1.Name = "txtNozeichiAddress1"
        Me.txtNozeichiAddress1.ReadOnly = True
        Me.txtNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress1.Size = New System.Drawing.Size(332, 21)
        Me.txtNozeichiAddress1.TabIndex = 2
        Me.txtNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeimuShochoName
        '
        Me.txtZeimuShochoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimuShochoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimuShochoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimuShochoName.Location = New System.Drawing.Point(102, 7)
        Me.txtZeimuShochoName.MaxHistoryCount = 0
        Me.txtZeimuShochoName.MaxLength = 24
        Me.txtZeimuShochoName.Name = "txtZeimuShochoName"
        Me.txtZeimuShochoName.ReadOnly = True
        Me.txtZeimuShochoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeimuShochoName.Size = New System.Drawing.Size(198, 22)
        Me.txtZeimuShochoName.TabIndex = 0
        Me.txtZeimuShochoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeimuShochoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKeiriTantoshaName1
        '
        Appearance16.BorderColor = System.Drawing.Color.Black
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKeiriTantoshaName1.Appearance = Appearance16
        Me.lblKeiriTantoshaName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeiriTantoshaName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeiriTantoshaName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriTantoshaName1.JustifyPaddingLeft = 10
        Me.lblKeiriTantoshaName1.JustifyPaddingRight = 10
        Me.lblKeiriTantoshaName1.Location = New System.Drawing.Point(5, 232)
        Me.lblKeiriTantoshaName1.Name = "lblKeiriTantoshaName1"
        Me.lblKeiriTantoshaName1.Size = New System.Drawing.Size(91, 40)
        Me.lblKeiriTantoshaName1.TabIndex = 889
        Me.lblKeiriTantoshaName1.Text = "経理担当者氏" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "名"
        '
        'lblKeiriTantoshaName2
        '
        Appearance30.BorderColor = System.Drawing.Color.Black
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKeiriTantoshaName2.Appearance = Appearance30
        Me.lblKeiriTantoshaName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeiriTantoshaName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeiriTantoshaName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriTantoshaName2.Location = New System.Drawing.Point(95, 232)
        Me.lblKeiriTantoshaName2.Name = "lblKeiriTantoshaName2"
        Me.lblKeiriTantoshaName2.Size = New System.Drawing.Size(353, 40)
        Me.lblKeiriTantoshaName2.TabIndex = 887
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine3.Location = New System.Drawing.Point(95, 204)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine3.TabIndex = 884
        Me.JalnorexLine3.TabStop = False
        '
        'lblDaihyoshaName2
        '
        Appearance36.BorderColor = System.Drawing.Color.Black
        Appearance36.TextHAlignAsString = "Right"
        Appearance36.TextVAlignAsString = "Bottom"
        Me.lblDaihyoshaName2.Appearance = Appearance36
        Me.lblDaihyoshaName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDaihyoshaName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName2.JustifyPaddingLeft = 10
        Me.lblDaihyoshaName2.JustifyPaddingRight = 10
        Me.lblDaihyoshaName2.Location = New System.Drawing.Point(95, 180)
        Me.lblDaihyoshaName2.Name = "lblDaihyoshaName2"
        Me.lblDaihyoshaName2.Size = New System.Drawing.Size(353, 53)
        Me.lblDaihyoshaName2.TabIndex = 883
        '
        'lblDaihyoshaName1
        '
        Appearance42.BorderColor = System.Drawing.Color.Black
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaName1.Appearance = Appearance42
        Me.lblDaihyoshaName1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDaihyoshaName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDaihyoshaName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName1.JustifyPaddingLeft = 10
        Me.lblDaihyoshaName1.JustifyPaddingRight = 10
        Me.lblDaihyoshaName1.Location = New System.Drawing.Point(5, 180)
        Me.lblDaihyoshaName1.Name = "lblDaihyoshaName1"
        Me.lblDaihyoshaName1.Size = New System.Drawing.Size(91, 53)
        Me.lblDaihyoshaName1.TabIndex = 882
        Me.lblDaihyoshaName1.Text = "(フリガナ)代表者氏名又 は 氏名"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine1.Location = New System.Drawing.Point(96, 152)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine1.TabIndex = 879
        Me.JalnorexLine1.TabStop = False
        '
        'lblYago2
        '
        Appearance48.BorderColor = System.Drawing.Color.Black
        Appearance48.TextHAlignAsString = "Right"
        Appearance48.TextVAlignAsString = "Bottom"
        Me.lblYago2.Appearance = Appearance48
        Me.lblYago2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYago2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYago2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYago2.JustifyPaddingLeft = 10
        Me.lblYago2.JustifyPaddingRight = 10
        Me.lblYago2.Location = New System.Drawing.Point(95, 128)
        Me.lblYago2.Name = "lblYago2"
        Me.lblYago2.Size = New System.Drawing.Size(353, 53)
        Me.lblYago2.TabIndex = 878
        '
        'lblYago1
        '
        Appearance54.BorderColor = System.Drawing.Color.Black
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblYago1.Appearance = Appearance54
        Me.lblYago1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYago1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYago1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYago1.JustifyPaddingLeft = 10
        Me.lblYago1.JustifyPaddingRight = 10
        Me.lblYago1.Location = New System.Drawing.Point(5, 128)
        Me.lblYago1.Name = "lblYago1"
        Me.lblYago1.Size = New System.Drawing.Size(91, 53)
        Me.lblYago1.TabIndex = 877
        Me.lblYago1.Text = "(フリガナ)名" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "称又 は 屋号"
        '
        'lblNozeichiTel
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Bottom"
        Me.lblNozeichiTel.Appearance = Appearance58
        Me.lblNozeichiTel.AutoSize = True
        Me.lblNozeichiTel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichiTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiTel.Location = New System.Drawing.Point(231, 109)
        Me.lblNozeichiTel.Name = "lblNozeichiTel"
        Me.lblNozeichiTel.Size = New System.Drawing.Size(75, 17)
        Me.lblNozeichiTel.TabIndex = 874
        Me.lblNozeichiTel.Text = "(電話番号"
        '
        'lblNozeichi2
        '
        Appearance59.BorderColor = System.Drawing.Color.Black
        Appearance59.TextHAlignAsString = "Right"
        Appearance59.TextVAlignAsString = "Bottom"
        Me.lblNozeichi2.Appearance = Appearance59
        Me.lblNozeichi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeichi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichi2.JustifyPaddingLeft = 10
        Me.lblNozeichi2.JustifyPaddingRight = 10
        Me.lblNozeichi2.Location = New System.Drawing.Point(95, 32)
        Me.lblNozeichi2.Name = "lblNozeichi2"
        Me.lblNozeichi2.Size = New System.Drawing.Size(353, 97)
        Me.lblNozeichi2.TabIndex = 873
        Me.lblNozeichi2.Text = ")"
        '
        'lblNozeichi1
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNozeichi1.Appearance = Appearance5
        Me.lblNozeichi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeichi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNozeichi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichi1.JustifyPaddingLeft = 10
        Me.lblNozeichi1.JustifyPaddingRight = 10
        Me.lblNozeichi1.Location = New System.Drawing.Point(5, 32)
        Me.lblNozeichi1.Name = "lblNozeichi1"
        Me.lblNozeichi1.Size = New System.Drawing.Size(91, 97)
        Me.lblNozeichi1.TabIndex = 866
        Me.lblNozeichi1.Text = "納" & Global.Microsoft.VisualBasic.ChrW(12288) & "税" & Global.Microsoft.VisualBasic.ChrW(12288) & "地"
        '
        'lblZeimuShochoName
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblZeimuShochoName.Appearance = Appearance7
        Me.lblZeimuShochoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimuShochoName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimuShochoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimuShochoName.Location = New System.Drawing.Point(5, 3)
        Me.lblZeimuShochoName.Name = "lblZeimuShochoName"
        Me.lblZeimuShochoName.Size = New System.Drawing.Size(443, 30)
        Me.lblZeimuShochoName.TabIndex = 865
        Me.lblZeimuShochoName.Text = "税務署長殿"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Title
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(447, 273)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtToChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.txtFromChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.txtToKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.txtFromKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.cboShinkokusho)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan3)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan2)
        Me.pnlNengappi.Controls.Add(Me.lblChukanShinkokuKikan1)
        Me.pnlNengappi.Controls.Add(Me.lblToChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.lblFromChukanShinkokuKikan)
        Me.pnlNengappi.Controls.Add(Me.lblTitle)
        Me.pnlNengappi.Controls.Add(Me.lblToKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblFromKazeiKikan)
        Me.pnlNengappi.Controls.Add(Me.lblTitle2)
        Me.pnlNengappi.Location = New System.Drawing.Point(5, 368)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(816, 80)
        Me.pnlNengappi.TabIndex = 4
        '
        'txtToChukanShinkokuKikan
        '
        Me.txtToChukanShinkokuKikan.Day = 0
        Me.txtToChukanShinkokuKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToChukanShinkokuKikan.Era = "平成"
        Me.txtToChukanShinkokuKikan.EraNumber = 4
        Me.txtToChukanShinkokuKikan.EraSetting = True
        Me.txtToChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToChukanShinkokuKikan.Location = New System.Drawing.Point(624, 53)
        Me.txtToChukanShinkokuKikan.Month = 0
        Me.txtToChukanShinkokuKikan.Name = "txtToChukanShinkokuKikan"
        Me.txtToChukanShinkokuKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToChukanShinkokuKikan.TabIndex = 4
        Me.txtToChukanShinkokuKikan.Value = New Date(CType(0, Long))
        Me.txtToChukanShinkokuKikan.Year = 0
        '
        'txtFromChukanShinkokuKikan
        '
        Me.txtFromChukanShinkokuKikan.Day = 0
        Me.txtFromChukanShinkokuKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromChukanShinkokuKikan.Era = "平成"
        Me.txtFromChukanShinkokuKikan.EraNumber = 4
        Me.txtFromChukanShinkokuKikan.EraSetting = True
        Me.txtFromChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromChukanShinkokuKikan.Location = New System.Drawing.Point(624, 6)
        Me.txtFromChukanShinkokuKikan.Month = 0
        Me.txtFromChukanShinkokuKikan.Name = "txtFromChukanShinkokuKikan"
        Me.txtFromChukanShinkokuKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromChukanShinkokuKikan.TabIndex = 3
        Me.txtFromChukanShinkokuKikan.Value = New Date(CType(0, Long))
        Me.txtFromChukanShinkokuKikan.Year = 0
        '
        'txtToKazeiKikan
        '
        Me.txtToKazeiKikan.Day = 0
        Me.txtToKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Era = "平成"
        Me.txtToKazeiKikan.EraNumber = 4
        Me.txtToKazeiKikan.EraSetting = True
        Me.txtToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToKazeiKikan.Location = New System.Drawing.Point(37, 53)
        Me.txtToKazeiKikan.Month = 0
        Me.txtToKazeiKikan.Name = "txtToKazeiKikan"
        Me.txtToKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToKazeiKikan.TabIndex = 1
        Me.txtToKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Year = 0
        '
        'txtFromKazeiKikan
        '
        Me.txtFromKazeiKikan.Day = 0
        Me.txtFromKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Era = "平成"
        Me.txtFromKazeiKikan.EraNumber = 4
        Me.txtFromKazeiKikan.EraSetting = True
        Me.txtFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromKazeiKikan.Location = New System.Drawing.Point(37, 6)
        Me.txtFromKazeiKikan.Month = 0
        Me.txtFromKazeiKikan.Name = "txtFromKazeiKikan"
        Me.txtFromKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromKazeiKikan.TabIndex = 0
        Me.txtFromKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Year = 0
        '
        'cboShinkokusho
        '
        Me.cboShinkokusho.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dashed
        Me.cboShinkokusho.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShinkokusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShinkokusho.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShinkokusho.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "確定", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "中間", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正確定", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正中間", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShinkokusho.Location = New System.Drawing.Point(328, 37)
        Me.cboShinkokusho.Name = "cboShinkokusho"
        Me.cboShinkokusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShinkokusho.Size = New System.Drawing.Size(93, 21)
        Me.cboShinkokusho.TabIndex = 2
        Me.cboShinkokusho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboShinkokusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShinkokusho.Value = ""
        '
        'lblChukanShinkokuKikan3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan3.Appearance = Appearance1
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
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan2.Appearance = Appearance2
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
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan1.Appearance = Appearance4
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
        'lblTitle
        '
        Appearance151.BorderColor = System.Drawing.SystemColors.Control
        Appearance151.TextHAlignAsString = "Center"
        Appearance151.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance151
        Me.lblTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.JustifyFull = True
        Me.lblTitle.JustifyPaddingLeft = 1
        Me.lblTitle.JustifyPaddingRight = 1
        Me.lblTitle.Location = New System.Drawing.Point(253, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(226, 17)
        Me.lblTitle.TabIndex = 878
        Me.lblTitle.Text = "課税期間分の消費税及び地方"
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
        'lblTitle2
        '
        Appearance132.BorderColor = System.Drawing.SystemColors.Control
        Appearance132.TextHAlignAsString = "Center"
        Appearance132.TextVAlignAsString = "Top"
        Me.lblTitle2.Appearance = Appearance132
        Me.lblTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblTitle2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.JustifyPaddingLeft = 10
        Me.lblTitle2.JustifyPaddingRight = 10
        Me.lblTitle2.Location = New System.Drawing.Point(253, 40)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(226, 17)
        Me.lblTitle2.TabIndex = 884
        Me.lblTitle2.Text = "消費税の(" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & ")申告書"
        '
        'pnlLeft1
        '
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku6)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku5)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x3)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine71)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x3)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine70)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine69)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25x2)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku18)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku17)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku14)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku23)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku20)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku22)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku25)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku21)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku24)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku19)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku12)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku11)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku10)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine44)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine43)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine42)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine41)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine40)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine39)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine38)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine37)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine36)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine30)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango24)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango23)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x4)
        Me.pnlLeft1.Controls.Add(Me.lblBango22)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine18)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x4)
        Me.pnlLeft1.Controls.Add(Me.lblBango21)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku21x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango20)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku21x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku20x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango18)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku19x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine16)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku20x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku19x1)
        Me.pnlLeft1.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlLeft1.Controls.Add(Me.lblBango17)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku18x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango16)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku17x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine15)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku18x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku17x1)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKazeihyojun)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku16)
        Me.pnlLeft1.Controls.Add(Me.lblBango15)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku16x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine14)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku15)
        Me.pnlLeft1.Controls.Add(Me.lblBango14)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku15x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku16x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku15x1)
        Me.pnlLeft1.Controls.Add(Me.lblKazeiuriageWariai1)
        Me.pnlLeft1.Controls.Add(Me.lblBango13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku14x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku14x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku13x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango12)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku13x2)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft1.Controls.Add(Me.lblKeta)
        Me.pnlLeft1.Controls.Add(Me.lblBango11)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango10)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango9)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9x1)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku4)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku3)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku2)
        Me.pnlLeft1.Controls.Add(Me.lblBango7)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8x1)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku7)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango6)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6x1)
    End Sub

End Class
