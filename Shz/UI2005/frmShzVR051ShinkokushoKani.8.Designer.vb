Partial Public Class frmShzVR051ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region " ８％ツリー の Windows フォーム デザイナで必要です。 "

    '　Windows フォーム デザイナを使用して変更できます。  コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKazeiUriage3Kingaku
        '
        Me.lblKazeiUriage3Kingaku.Text = "第3種"
        '
        'txtKazeiUriage2Rate
        '
        Me.txtKazeiUriage2Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage2Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage2Rate.ClearAction = GrapeCity.Win.Input.ClearAction.Resets
        Me.txtKazeiUriage2Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage2Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage2Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage2Rate.Location = New System.Drawing.Point(277, 203)
        Me.txtKazeiUriage2Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage2Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage2Rate.Name = "txtKazeiUriage2Rate"
        Me.txtKazeiUriage2Rate.ReadOnly = True
        Me.txtKazeiUriage2Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage2Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage2Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Rate.TabIndex = 17
        Me.txtKazeiUriage2Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage2Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriage2Rate.Value = Nothing
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedLine
        Me.JalnorexLine28.Location = New System.Drawing.Point(259, 201)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(116, 25)
        Me.JalnorexLine28.TabIndex = 1307
        Me.JalnorexLine28.TabStop = False
        '
        'lblKazeiUriage2Kingaku
        '
        appearance5.BorderColor = System.Drawing.Color.Black
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage2Kingaku.Appearance = appearance5
        Me.lblKazeiUriage2Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage2Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage2Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage2Kingaku.Location = New System.Drawing.Point(51, 201)
        Me.lblKazeiUriage2Kingaku.Name = "lblKazeiUriage2Kingaku"
        Me.lblKazeiUriage2Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage2Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage2Kingaku.TabIndex = 1304
        Me.lblKazeiUriage2Kingaku.Text = "第2種"
        '
        'txtKazeiUriage1Rate
        '
        Me.txtKazeiUriage1Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage1Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage1Rate.ClearAction = GrapeCity.Win.Input.ClearAction.Resets
        Me.txtKazeiUriage1Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage1Rate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage1Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage1Rate.Location = New System.Drawing.Point(277, 179)
        Me.txtKazeiUriage1Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage1Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage1Rate.Name = "txtKazeiUriage1Rate"
        Me.txtKazeiUriage1Rate.ReadOnly = True
        Me.txtKazeiUriage1Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriage1Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage1Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Rate.TabIndex = 16
        Me.txtKazeiUriage1Rate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriage1Rate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriage1Rate.Value = Nothing
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedLine
        Me.JalnorexLine27.Location = New System.Drawing.Point(259, 177)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(116, 25)
        Me.JalnorexLine27.TabIndex = 1301
        Me.JalnorexLine27.TabStop = False
        '
        'lblKazeiUriage1Kingaku
        '
        appearance11.BorderColor = System.Drawing.Color.Black
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage1Kingaku.Appearance = appearance11
        Me.lblKazeiUriage1Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage1Kingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage1Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage1Kingaku.Location = New System.Drawing.Point(51, 177)
        Me.lblKazeiUriage1Kingaku.Name = "lblKazeiUriage1Kingaku"
        Me.lblKazeiUriage1Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage1Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage1Kingaku.TabIndex = 1298
        Me.lblKazeiUriage1Kingaku.Text = "第1種"
        '
        'lblUriageWariai
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Bottom"
        Me.lblUriageWariai.Appearance = appearance12
        Me.lblUriageWariai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUriageWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageWariai.JustifyFull = True
        Me.lblUriageWariai.Location = New System.Drawing.Point(266, 155)
        Me.lblUriageWariai.Name = "lblUriageWariai"
        Me.lblUriageWariai.Size = New System.Drawing.Size(64, 16)
        Me.lblUriageWariai.TabIndex = 1297
        Me.lblUriageWariai.Text = "売上割合"
        '
        'lblTani
        '
        appearance32.BorderColor = System.Drawing.Color.Black
        appearance32.TextHAlignAsString = "Right"
        appearance32.TextVAlignAsString = "Bottom"
        Me.lblTani.Appearance = appearance32
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(259, 148)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTani.Size = New System.Drawing.Size(91, 30)
        Me.lblTani.TabIndex = 1295
        Me.lblTani.Text = "％"
        '
        'lblKazeiUriagedaka
        '
        appearance33.BorderColor = System.Drawing.Color.Black
        appearance33.TextHAlignAsString = "Center"
        appearance33.TextVAlignAsString = "Middle"
        Me.lblKazeiUriagedaka.Appearance = appearance33
        Me.lblKazeiUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriagedaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriagedaka.JustifyPaddingLeft = 10
        Me.lblKazeiUriagedaka.JustifyPaddingRight = 10
        Me.lblKazeiUriagedaka.Location = New System.Drawing.Point(96, 148)
        Me.lblKazeiUriagedaka.Name = "lblKazeiUriagedaka"
        Me.lblKazeiUriagedaka.Size = New System.Drawing.Size(164, 31)
        Me.lblKazeiUriagedaka.TabIndex = 1294
        Me.lblKazeiUriagedaka.Text = "課　税　売　上　高 　(免税売上高を除く)"
        '
        'lblKbn
        '
        appearance34.BorderColor = System.Drawing.Color.Black
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = appearance34
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.Location = New System.Drawing.Point(51, 148)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKbn.Size = New System.Drawing.Size(46, 30)
        Me.lblKbn.TabIndex = 1293
        Me.lblKbn.Text = "区分"
        '
        'lblJigyoKbn
        '
        appearance35.BorderColor = System.Drawing.Color.Black
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblJigyoKbn.Appearance = appearance35
        Me.lblJigyoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKbn.Location = New System.Drawing.Point(30, 148)
        Me.lblJigyoKbn.Name = "lblJigyoKbn"
        Me.lblJigyoKbn.Size = New System.Drawing.Size(22, 174)
        Me.lblJigyoKbn.TabIndex = 1292
        Me.lblJigyoKbn.Text = "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "区" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedLine
        Me.JalnorexLine26.Location = New System.Drawing.Point(207, 560)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(143, 32)
        Me.JalnorexLine26.TabIndex = 1282
        Me.JalnorexLine26.TabStop = False
        '
        'lblKozaBango
        '
        appearance6.BorderColor = System.Drawing.Color.Black
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKozaBango.Appearance = appearance6
        Me.lblKozaBango.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaBango.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaBango.JustifyPaddingLeft = 5
        Me.lblKozaBango.JustifyPaddingRight = 5
        Me.lblKozaBango.Location = New System.Drawing.Point(146, 560)
        Me.lblKozaBango.Name = "lblKozaBango"
        Me.lblKozaBango.Size = New System.Drawing.Size(62, 32)
        Me.lblKozaBango.TabIndex = 1281
        Me.lblKozaBango.Text = "口座番号"
        '
        'lblSankoJiko
        '
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblSankoJiko.Appearance = appearance7
        Me.lblSankoJiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSankoJiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSankoJiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSankoJiko.Location = New System.Drawing.Point(5, 119)
        Me.lblSankoJiko.Name = "lblSankoJiko"
        Me.lblSankoJiko.Size = New System.Drawing.Size(26, 232)
        Me.lblSankoJiko.TabIndex = 1228
        Me.lblSankoJiko.Text = "参" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblGenkinShugi2
        '
        appearance8.BorderColor = System.Drawing.Color.Black
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi2.Appearance = appearance8
        Me.lblGenkinShugi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi2.Location = New System.Drawing.Point(216, 90)
        Me.lblGenkinShugi2.Name = "lblGenkinShugi2"
        Me.lblGenkinShugi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGenkinShugi2.Size = New System.Drawing.Size(134, 30)
        Me.lblGenkinShugi2.TabIndex = 1226
        '
        'lblFukijiko
        '
        appearance9.BorderColor = System.Drawing.Color.Black
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblFukijiko.Appearance = appearance9
        Me.lblFukijiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukijiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFukijiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukijiko.Location = New System.Drawing.Point(5, 3)
        Me.lblFukijiko.Name = "lblFukijiko"
        Me.lblFukijiko.Size = New System.Drawing.Size(26, 117)
        Me.lblFukijiko.TabIndex = 1219
        Me.lblFukijiko.Text = "付" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項"
        '
        'lblGenkinShugi1
        '
        appearance10.BorderColor = System.Drawing.Color.Black
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblGenkinShugi1.Appearance = appearance10
        Me.lblGenkinShugi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkinShugi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkinShugi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkinShugi1.JustifyFull = True
        Me.lblGenkinShugi1.JustifyPaddingLeft = 10
        Me.lblGenkinShugi1.JustifyPaddingRight = 10
        Me.lblGenkinShugi1.Location = New System.Drawing.Point(30, 90)
        Me.lblGenkinShugi1.Name = "lblGenkinShugi1"
        Me.lblGenkinShugi1.Size = New System.Drawing.Size(187, 30)
        Me.lblGenkinShugi1.TabIndex = 1210
        Me.lblGenkinShugi1.Text = "現金主義会計の適用"
        '
        'lblKojiShinkoKijun1
        '
        appearance13.BorderColor = System.Drawing.Color.Black
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun1.Appearance = appearance13
        Me.lblKojiShinkoKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojiShinkoKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun1.JustifyFull = True
        Me.lblKojiShinkoKijun1.JustifyPaddingLeft = 10
        Me.lblKojiShinkoKijun1.JustifyPaddingRight = 10
        Me.lblKojiShinkoKijun1.Location = New System.Drawing.Point(30, 61)
        Me.lblKojiShinkoKijun1.Name = "lblKojiShinkoKijun1"
        Me.lblKojiShinkoKijun1.Size = New System.Drawing.Size(187, 30)
        Me.lblKojiShinkoKijun1.TabIndex = 1206
        Me.lblKojiShinkoKijun1.Text = "工事進行基準の適用"
        '
        'lblNobebaraiKijun1
        '
        appearance14.BorderColor = System.Drawing.Color.Black
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun1.Appearance = appearance14
        Me.lblNobebaraiKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNobebaraiKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun1.JustifyFull = True
        Me.lblNobebaraiKijun1.JustifyPaddingLeft = 10
        Me.lblNobebaraiKijun1.JustifyPaddingRight = 10
        Me.lblNobebaraiKijun1.Location = New System.Drawing.Point(30, 32)
        Me.lblNobebaraiKijun1.Name = "lblNobebaraiKijun1"
        Me.lblNobebaraiKijun1.Size = New System.Drawing.Size(187, 30)
        Me.lblNobebaraiKijun1.TabIndex = 1202
        Me.lblNobebaraiKijun1.Text = "延払基準等の適用"
        '
        'lblKappuKijun1
        '
        appearance16.BorderColor = System.Drawing.Color.Black
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblKappuKijun1.Appearance = appearance16
        Me.lblKappuKijun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun1.JustifyFull = True
        Me.lblKappuKijun1.JustifyPaddingLeft = 10
        Me.lblKappuKijun1.JustifyPaddingRight = 10
        Me.lblKappuKijun1.Location = New System.Drawing.Point(30, 3)
        Me.lblKappuKijun1.Name = "lblKappuKijun1"
        Me.lblKappuKijun1.Size = New System.Drawing.Size(187, 30)
        Me.lblKappuKijun1.TabIndex = 1198
        Me.lblKappuKijun1.Text = "割賦基準の適用"
        '
        'lblKappuKijun2
        '
        appearance15.BorderColor = System.Drawing.Color.Black
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKappuKijun2.Appearance = appearance15
        Me.lblKappuKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKappuKijun2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKappuKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKappuKijun2.Location = New System.Drawing.Point(216, 3)
        Me.lblKappuKijun2.Name = "lblKappuKijun2"
        Me.lblKappuKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKappuKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKappuKijun2.TabIndex = 1369
        '
        'lblTokurei3
        '
        appearance17.BorderColor = System.Drawing.Color.Black
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblTokurei3.Appearance = appearance17
        Me.lblTokurei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokurei3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokurei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokurei3.Location = New System.Drawing.Point(216, 119)
        Me.lblTokurei3.Name = "lblTokurei3"
        Me.lblTokurei3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokurei3.Size = New System.Drawing.Size(134, 30)
        Me.lblTokurei3.TabIndex = 1216
        '
        'chkTokureitekiyoMuko
        '
        appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance18.FontData.SizeInPoints = 11.0!
        appearance18.TextHAlignAsString = "Right"
        appearance18.TextVAlignAsString = "Middle"
        Me.chkTokureitekiyoMuko.Appearance = appearance18
        Me.chkTokureitekiyoMuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoMuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoMuko.Location = New System.Drawing.Point(294, 326)
        Me.chkTokureitekiyoMuko.Name = "chkTokureitekiyoMuko"
        Me.chkTokureitekiyoMuko.Size = New System.Drawing.Size(17, 21)
        Me.chkTokureitekiyoMuko.TabIndex = 23
        '
        'chkTokureitekiyoYuko
        '
        appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance19.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        appearance19.FontData.SizeInPoints = 11.0!
        appearance19.TextHAlignAsString = "Right"
        appearance19.TextVAlignAsString = "Middle"
        Me.chkTokureitekiyoYuko.Appearance = appearance19
        Me.chkTokureitekiyoYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoYuko.Location = New System.Drawing.Point(228, 326)
        Me.chkTokureitekiyoYuko.Name = "chkTokureitekiyoYuko"
        Me.chkTokureitekiyoYuko.Size = New System.Drawing.Size(18, 21)
        Me.chkTokureitekiyoYuko.TabIndex = 22
        '
        'lblTokureitekiyo2
        '
        appearance20.BorderColor = System.Drawing.Color.Black
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblTokureitekiyo2.Appearance = appearance20
        Me.lblTokureitekiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureitekiyo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokureitekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureitekiyo2.Location = New System.Drawing.Point(216, 321)
        Me.lblTokureitekiyo2.Name = "lblTokureitekiyo2"
        Me.lblTokureitekiyo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokureitekiyo2.Size = New System.Drawing.Size(134, 30)
        Me.lblTokureitekiyo2.TabIndex = 1383
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedLine
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(373, 700)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'pnlLeft1
        '
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine55)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku15)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku6)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x3)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x3)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine69)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine68)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku5x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku5x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine67)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku18)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku17)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku5)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku23)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku20)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku22)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku25)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku14)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku16)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku16x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku15x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku21)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku12)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku11)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku10)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine44)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine43)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine42)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine41)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine40)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine39)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine38)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine37)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine36)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku25x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku24x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku24)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine18)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku21No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku21x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku20No)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku19No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine16)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku20x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku19x1)
        Me.pnlLeft1.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku18No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku17No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine15)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku18x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku17x1)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKazeihyojun)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku16No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine14)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku15No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku14No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku14x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku13x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku13No)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft1.Controls.Add(Me.lblKeta)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku12x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku11x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku10x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku9x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku4)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku3)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku2)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku8x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku7)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku7x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku6x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5No)
        Me.pnlLeft1.Controls.Add(Me.lblKojozeigaku)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku4No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku4x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku3No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku3x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku2No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku2x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku1No)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku1x1)
        Me.pnlLeft1.Controls.Add(Me.lblShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine4)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine11)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine10)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine8)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine7)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine5)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine56)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine17)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine20)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine21)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine33)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine34)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine35)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine22)
    End Sub

#End Region

End Class
