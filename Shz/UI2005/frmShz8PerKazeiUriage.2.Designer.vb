Partial Public Class frmShz8PerKazeiUriage
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblJigyoShotoku2x2
        '
        Me.lblJigyoShotoku2x2.Location = New System.Drawing.Point(41, 90)
        Me.lblJigyoShotoku2x2.Name = "lblJigyoShotoku2x2"
        Me.lblJigyoShotoku2x2.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x2.TabIndex = 1828
        Me.lblJigyoShotoku2x2.Text = "税"
        '
        'lblJigyoShotoku2x1
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku2x1.Appearance = Appearance1
        Me.lblJigyoShotoku2x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyoShotoku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku2x1.Location = New System.Drawing.Point(41, 67)
        Me.lblJigyoShotoku2x1.Name = "lblJigyoShotoku2x1"
        Me.lblJigyoShotoku2x1.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku2x1.TabIndex = 1829
        Me.lblJigyoShotoku2x1.Text = "課"
        '
        'lblJigyoShotoku1x7
        '
        Appearance2.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku1x7.Appearance = Appearance2
        Me.lblJigyoShotoku1x7.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyoShotoku1x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku1x7.Location = New System.Drawing.Point(19, 182)
        Me.lblJigyoShotoku1x7.Name = "lblJigyoShotoku1x7"
        Me.lblJigyoShotoku1x7.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku1x7.TabIndex = 1830
        Me.lblJigyoShotoku1x7.Text = "る"
        '
        'lblJigyoShotoku1x6
        '
        Appearance3.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku1x6.Appearance = Appearance3
        Me.lblJigyoShotoku1x6.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyoShotoku1x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku1x6.Location = New System.Drawing.Point(19, 165)
        Me.lblJigyoShotoku1x6.Name = "lblJigyoShotoku1x6"
        Me.lblJigyoShotoku1x6.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku1x6.TabIndex = 1819
        Me.lblJigyoShotoku1x6.Text = "係"
        '
        'lblJigyoShotoku1x5
        '
        Appearance4.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku1x5.Appearance = Appearance4
        Me.lblJigyoShotoku1x5.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyoShotoku1x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku1x5.Location = New System.Drawing.Point(19, 146)
        Me.lblJigyoShotoku1x5.Name = "lblJigyoShotoku1x5"
        Me.lblJigyoShotoku1x5.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku1x5.TabIndex = 1820
        Me.lblJigyoShotoku1x5.Text = "に"
        '
        'lblJigyoShotoku1x4
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku1x4.Appearance = Appearance5
        Me.lblJigyoShotoku1x4.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyoShotoku1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku1x4.Location = New System.Drawing.Point(19, 127)
        Me.lblJigyoShotoku1x4.Name = "lblJigyoShotoku1x4"
        Me.lblJigyoShotoku1x4.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku1x4.TabIndex = 1821
        Me.lblJigyoShotoku1x4.Text = "得"
        '
        'lblJigyoShotoku1x3
        '
        Appearance6.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku1x3.Appearance = Appearance6
        Me.lblJigyoShotoku1x3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyoShotoku1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku1x3.Location = New System.Drawing.Point(19, 105)
        Me.lblJigyoShotoku1x3.Name = "lblJigyoShotoku1x3"
        Me.lblJigyoShotoku1x3.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku1x3.TabIndex = 1822
        Me.lblJigyoShotoku1x3.Text = "所"
        '
        'lblJigyoShotoku1x2
        '
        Appearance7.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku1x2.Appearance = Appearance7
        Me.lblJigyoShotoku1x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyoShotoku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku1x2.Location = New System.Drawing.Point(19, 85)
        Me.lblJigyoShotoku1x2.Name = "lblJigyoShotoku1x2"
        Me.lblJigyoShotoku1x2.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku1x2.TabIndex = 1823
        Me.lblJigyoShotoku1x2.Text = "業"
        '
        'lblJigyoShotoku1x1
        '
        Appearance8.TextHAlignAsString = "Center"
        Me.lblJigyoShotoku1x1.Appearance = Appearance8
        Me.lblJigyoShotoku1x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblJigyoShotoku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku1x1.Location = New System.Drawing.Point(19, 67)
        Me.lblJigyoShotoku1x1.Name = "lblJigyoShotoku1x1"
        Me.lblJigyoShotoku1x1.Size = New System.Drawing.Size(19, 18)
        Me.lblJigyoShotoku1x1.TabIndex = 1824
        Me.lblJigyoShotoku1x1.Text = "事"
        '
        'lblKazeiHyojunGakuNoKeisan
        '
        Me.lblKazeiHyojunGakuNoKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan.Location = New System.Drawing.Point(30, 630)
        Me.lblKazeiHyojunGakuNoKeisan.Name = "lblKazeiHyojunGakuNoKeisan"
        Me.lblKazeiHyojunGakuNoKeisan.Size = New System.Drawing.Size(19, 297)
        Me.lblKazeiHyojunGakuNoKeisan.TabIndex = 1818
        Me.lblKazeiHyojunGakuNoKeisan.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan.Text = "課　 税　 標　 準　 額　 の　 計　 算"
        Me.lblKazeiHyojunGakuNoKeisan.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiUriageKingaku15x2x2
        '
        Me.lblKazeiUriageKingaku15x2x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageKingaku15x2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku15x2x2.JustifyFull = True
        Me.lblKazeiUriageKingaku15x2x2.Location = New System.Drawing.Point(76, 866)
        Me.lblKazeiUriageKingaku15x2x2.Name = "lblKazeiUriageKingaku15x2x2"
        Me.lblKazeiUriageKingaku15x2x2.Size = New System.Drawing.Size(483, 18)
        Me.lblKazeiUriageKingaku15x2x2.TabIndex = 1812
        Me.lblKazeiUriageKingaku15x2x2.Text = "売上げに係る仮受消費税等の金額を加算して計算します。"
        '
        'lblKazeiUriageKingaku15x2x1
        '
        Me.lblKazeiUriageKingaku15x2x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageKingaku15x2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku15x2x1.JustifyFull = True
        Me.lblKazeiUriageKingaku15x2x1.Location = New System.Drawing.Point(94, 848)
        Me.lblKazeiUriageKingaku15x2x1.Name = "lblKazeiUriageKingaku15x2x1"
        Me.lblKazeiUriageKingaku15x2x1.Size = New System.Drawing.Size(465, 18)
        Me.lblKazeiUriageKingaku15x2x1.TabIndex = 1813
        Me.lblKazeiUriageKingaku15x2x1.Text = "税抜経理方式によっている場合、⑬Ｃ欄の金額に課税"
        '
        'lblKazeiUriageKingaku14x2x2
        '
        Me.lblKazeiUriageKingaku14x2x2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageKingaku14x2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku14x2x2.JustifyFull = True
        Me.lblKazeiUriageKingaku14x2x2.Location = New System.Drawing.Point(76, 737)
        Me.lblKazeiUriageKingaku14x2x2.Name = "lblKazeiUriageKingaku14x2x2"
        Me.lblKazeiUriageKingaku14x2x2.Size = New System.Drawing.Size(483, 18)
        Me.lblKazeiUriageKingaku14x2x2.TabIndex = 1814
        Me.lblKazeiUriageKingaku14x2x2.Text = "売上げに係る仮受消費税の金額を加算して計算します。"
        '
        'lblKazeiUriageKingaku14x2x1
        '
        Me.lblKazeiUriageKingaku14x2x1.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageKingaku14x2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku14x2x1.JustifyFull = True
        Me.lblKazeiUriageKingaku14x2x1.Location = New System.Drawing.Point(94, 718)
        Me.lblKazeiUriageKingaku14x2x1.Name = "lblKazeiUriageKingaku14x2x1"
        Me.lblKazeiUriageKingaku14x2x1.Size = New System.Drawing.Size(465, 18)
        Me.lblKazeiUriageKingaku14x2x1.TabIndex = 1815
        Me.lblKazeiUriageKingaku14x2x1.Text = "税抜経理方式によっている場合、⑬Ｂ欄の金額に課税"
        '
        'lblKazeiUriageKingaku13
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku13.Appearance = Appearance9
        Me.lblKazeiUriageKingaku13.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageKingaku13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiUriageKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku13.JustifyFull = True
        Me.lblKazeiUriageKingaku13.JustifyPaddingLeft = 50
        Me.lblKazeiUriageKingaku13.JustifyPaddingRight = 50
        Me.lblKazeiUriageKingaku13.Location = New System.Drawing.Point(2, 597)
        Me.lblKazeiUriageKingaku13.Name = "lblKazeiUriageKingaku13"
        Me.lblKazeiUriageKingaku13.Size = New System.Drawing.Size(557, 21)
        Me.lblKazeiUriageKingaku13.TabIndex = 1811
        Me.lblKazeiUriageKingaku13.Text = "課税売上高の合計額（③＋⑥＋⑨＋⑫）"
        '
        'lblHeaderKingakuC3
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHeaderKingakuC3.Appearance = Appearance10
        Me.lblHeaderKingakuC3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblHeaderKingakuC3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingakuC3.Location = New System.Drawing.Point(1041, 44)
        Me.lblHeaderKingakuC3.Name = "lblHeaderKingakuC3"
        Me.lblHeaderKingakuC3.Size = New System.Drawing.Size(23, 20)
        Me.lblHeaderKingakuC3.TabIndex = 1809
        Me.lblHeaderKingakuC3.Text = "Ｃ"
        '
        'lblHeaderKingakuB3
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHeaderKingakuB3.Appearance = Appearance11
        Me.lblHeaderKingakuB3.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblHeaderKingakuB3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingakuB3.Location = New System.Drawing.Point(880, 44)
        Me.lblHeaderKingakuB3.Name = "lblHeaderKingakuB3"
        Me.lblHeaderKingakuB3.Size = New System.Drawing.Size(23, 20)
        Me.lblHeaderKingakuB3.TabIndex = 1810
        Me.lblHeaderKingakuB3.Text = "Ｂ"
        '
        'lblHeaderKingakuC2
        '
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHeaderKingakuC2.Appearance = Appearance12
        Me.lblHeaderKingakuC2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblHeaderKingakuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingakuC2.Location = New System.Drawing.Point(905, 44)
        Me.lblHeaderKingakuC2.Name = "lblHeaderKingakuC2"
        Me.lblHeaderKingakuC2.Size = New System.Drawing.Size(132, 20)
        Me.lblHeaderKingakuC2.TabIndex = 1808
        Me.lblHeaderKingakuC2.Text = "適用分"
        '
        'lblHeaderKingakuB2
        '
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHeaderKingakuB2.Appearance = Appearance13
        Me.lblHeaderKingakuB2.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblHeaderKingakuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderKingakuB2.Location = New System.Drawing.Point(745, 44)
        Me.lblHeaderKingakuB2.Name = "lblHeaderKingakuB2"
        Me.lblHeaderKingakuB2.Size = New System.Drawing.Size(126, 20)
        Me.lblHeaderKingakuB2.TabIndex = 1807
        Me.lblHeaderKingakuB2.Text = "適用分"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 923)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'txtKazeiUriageKingaku12C
        '
        Me.txtKazeiUriageKingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku12C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku12C.Location = New System.Drawing.Point(907, 550)
        Me.txtKazeiUriageKingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku12C.Name = "txtKazeiUriageKingaku12C"
        Me.txtKazeiUriageKingaku12C.ReadOnly = True
        Me.txtKazeiUriageKingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku12C.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku12C.TabIndex = 20
        Me.txtKazeiUriageKingaku12C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku12C.Value = Nothing
        '
        'txtKazeiUriageKingaku12B
        '
        Me.txtKazeiUriageKingaku12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku12B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku12B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku12B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku12B.Location = New System.Drawing.Point(746, 550)
        Me.txtKazeiUriageKingaku12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku12B.Name = "txtKazeiUriageKingaku12B"
        Me.txtKazeiUriageKingaku12B.ReadOnly = True
        Me.txtKazeiUriageKingaku12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku12B.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku12B.TabIndex = 19
        Me.txtKazeiUriageKingaku12B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku12B.Value = Nothing
        '
        'txtKazeiUriageKingaku9C
        '
        Me.txtKazeiUriageKingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9C.Location = New System.Drawing.Point(907, 421)
        Me.txtKazeiUriageKingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9C.Name = "txtKazeiUriageKingaku9C"
        Me.txtKazeiUriageKingaku9C.ReadOnly = True
        Me.txtKazeiUriageKingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku9C.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9C.TabIndex = 15
        Me.txtKazeiUriageKingaku9C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku9C.Value = Nothing
        '
        'txtKazeiUriageKingaku9B
        '
        Me.txtKazeiUriageKingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku9B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku9B.Location = New System.Drawing.Point(746, 421)
        Me.txtKazeiUriageKingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku9B.Name = "txtKazeiUriageKingaku9B"
        Me.txtKazeiUriageKingaku9B.ReadOnly = True
        Me.txtKazeiUriageKingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku9B.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku9B.TabIndex = 14
        Me.txtKazeiUriageKingaku9B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku9B.Value = Nothing
        '
        'txtKazeiUriageKingaku13C
        '
        Me.txtKazeiUriageKingaku13C.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKazeiUriageKingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku13C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKazeiUriageKingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku13C.Location = New System.Drawing.Point(907, 593)
        Me.txtKazeiUriageKingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku13C.Name = "txtKazeiUriageKingaku13C"
        Me.txtKazeiUriageKingaku13C.ReadOnly = True
        Me.txtKazeiUriageKingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku13C.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku13C.TabIndex = 23
        Me.txtKazeiUriageKingaku13C.TabStop = False
        Me.txtKazeiUriageKingaku13C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku13C.Value = Nothing
        '
        'txtKazeiUriageKingaku13B
        '
        Me.txtKazeiUriageKingaku13B.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKazeiUriageKingaku13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku13B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku13B.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKazeiUriageKingaku13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku13B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku13B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku13B.Location = New System.Drawing.Point(746, 593)
        Me.txtKazeiUriageKingaku13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku13B.Name = "txtKazeiUriageKingaku13B"
        Me.txtKazeiUriageKingaku13B.ReadOnly = True
        Me.txtKazeiUriageKingaku13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku13B.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku13B.TabIndex = 22
        Me.txtKazeiUriageKingaku13B.TabStop = False
        Me.txtKazeiUriageKingaku13B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku13B.Value = Nothing
        '
        'txtKazeiUriageKingaku13
        '
        Me.txtKazeiUriageKingaku13.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKazeiUriageKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageKingaku13.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageKingaku13.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKazeiUriageKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiUriageKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriageKingaku13.Location = New System.Drawing.Point(585, 593)
        Me.txtKazeiUriageKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiUriageKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiUriageKingaku13.Name = "txtKazeiUriageKingaku13"
        Me.txtKazeiUriageKingaku13.ReadOnly = True
        Me.txtKazeiUriageKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageKingaku13.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiUriageKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageKingaku13.TabIndex = 21
        Me.txtKazeiUriageKingaku13.TabStop = False
        Me.txtKazeiUriageKingaku13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriageKingaku13.Value = Nothing
        '
        'lblKazeiUriageKingaku16No
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku16No.Appearance = Appearance14
        Me.lblKazeiUriageKingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageKingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku16No.Location = New System.Drawing.Point(562, 887)
        Me.lblKazeiUriageKingaku16No.Name = "lblKazeiUriageKingaku16No"
        Me.lblKazeiUriageKingaku16No.Size = New System.Drawing.Size(20, 38)
        Me.lblKazeiUriageKingaku16No.TabIndex = 1806
        Me.lblKazeiUriageKingaku16No.Text = "⑯"
        '
        'lblKazeiUriageKingaku15No
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku15No.Appearance = Appearance15
        Me.lblKazeiUriageKingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageKingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku15No.Location = New System.Drawing.Point(562, 757)
        Me.lblKazeiUriageKingaku15No.Name = "lblKazeiUriageKingaku15No"
        Me.lblKazeiUriageKingaku15No.Size = New System.Drawing.Size(20, 127)
        Me.lblKazeiUriageKingaku15No.TabIndex = 1805
        Me.lblKazeiUriageKingaku15No.Text = "⑮"
        '
        'lblKazeiUriageKingaku14No
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku14No.Appearance = Appearance16
        Me.lblKazeiUriageKingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageKingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku14No.Location = New System.Drawing.Point(562, 628)
        Me.lblKazeiUriageKingaku14No.Name = "lblKazeiUriageKingaku14No"
        Me.lblKazeiUriageKingaku14No.Size = New System.Drawing.Size(20, 127)
        Me.lblKazeiUriageKingaku14No.TabIndex = 1804
        Me.lblKazeiUriageKingaku14No.Text = "⑭"
        '
        'lblKazeiUriageKingaku13No
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageKingaku13No.Appearance = Appearance17
        Me.lblKazeiUriageKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(241, 239, 226)
        Me.lblKazeiUriageKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageKingaku13No.Location = New System.Drawing.Point(562, 586)
        Me.lblKazeiUriageKingaku13No.Name = "lblKazeiUriageKingaku13No"
    End Sub

End Class
