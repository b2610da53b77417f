Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.Library.Utility
Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmShzV272Fuhyo2
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo2Kingaku23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku23.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku23.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku23.Location = New System.Drawing.Point(568, 903)
        Me.txtFhyo2Kingaku23.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku23.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku23.Name = "txtFhyo2Kingaku23"
        Me.txtFhyo2Kingaku23.ReadOnly = True
        Me.txtFhyo2Kingaku23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku23.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku23.TabIndex = 24
        Me.txtFhyo2Kingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku23.Value = Nothing
        '
        'txtFhyo2Kingaku22
        '
        Me.txtFhyo2Kingaku22.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2Kingaku22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku22.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku22.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku22.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku22.Location = New System.Drawing.Point(568, 864)
        Me.txtFhyo2Kingaku22.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku22.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku22.Name = "txtFhyo2Kingaku22"
        Me.txtFhyo2Kingaku22.ReadOnly = True
        Me.txtFhyo2Kingaku22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku22.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku22.TabIndex = 23
        Me.txtFhyo2Kingaku22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku22.Value = Nothing
        '
        'lblFhyo2Kingaku19No
        '
        Appearance103.BorderColor = System.Drawing.Color.Black
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku19No.Appearance = Appearance103
        Me.lblFhyo2Kingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku19No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku19No.Location = New System.Drawing.Point(529, 740)
        Me.lblFhyo2Kingaku19No.Name = "lblFhyo2Kingaku19No"
        Me.lblFhyo2Kingaku19No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku19No.TabIndex = 98
        Me.lblFhyo2Kingaku19No.Text = "⑲"
        '
        'lblFhyo2Kingaku132
        '
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku132.Appearance = Appearance104
        Me.lblFhyo2Kingaku132.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku132.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku132.JustifyFull = True
        Me.lblFhyo2Kingaku132.JustifyPaddingLeft = 5
        Me.lblFhyo2Kingaku132.JustifyPaddingRight = 5
        Me.lblFhyo2Kingaku132.Location = New System.Drawing.Point(42, 528)
        Me.lblFhyo2Kingaku132.Name = "lblFhyo2Kingaku132"
        Me.lblFhyo2Kingaku132.Size = New System.Drawing.Size(483, 16)
        Me.lblFhyo2Kingaku132.TabIndex = 592
        Me.lblFhyo2Kingaku132.Text = "場合における消費税額の調整（加算又は減算）額"
        '
        'lblFhyo2Kingaku131
        '
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku131.Appearance = Appearance105
        Me.lblFhyo2Kingaku131.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku131.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku131.JustifyFull = True
        Me.lblFhyo2Kingaku131.JustifyPaddingLeft = 5
        Me.lblFhyo2Kingaku131.JustifyPaddingRight = 5
        Me.lblFhyo2Kingaku131.Location = New System.Drawing.Point(42, 512)
        Me.lblFhyo2Kingaku131.Name = "lblFhyo2Kingaku131"
        Me.lblFhyo2Kingaku131.Size = New System.Drawing.Size(483, 16)
        Me.lblFhyo2Kingaku131.TabIndex = 591
        Me.lblFhyo2Kingaku131.Text = "納税義務の免除を受けない（受ける）こととなった"
        '
        'lblFhyo2Kingaku236
        '
        Me.lblFhyo2Kingaku236.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2Kingaku236.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2Kingaku236.IsEllipse = True
        Me.lblFhyo2Kingaku236.Location = New System.Drawing.Point(538, 909)
        Me.lblFhyo2Kingaku236.Name = "lblFhyo2Kingaku236"
        Me.lblFhyo2Kingaku236.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo2Kingaku236.TabIndex = 119
        Me.lblFhyo2Kingaku236.TabStop = False
        Me.lblFhyo2Kingaku236.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblChosei
        '
        Me.lblChosei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChosei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChosei.Location = New System.Drawing.Point(19, 803)
        Me.lblChosei.Name = "lblChosei"
        Me.lblChosei.Size = New System.Drawing.Size(21, 47)
        Me.lblChosei.TabIndex = 590
        Me.lblChosei.Text = "の調整"
        '
        'lblKojogaku
        '
        Me.lblKojogaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogaku.Location = New System.Drawing.Point(2, 788)
        Me.lblKojogaku.Name = "lblKojogaku"
        Me.lblKojogaku.Size = New System.Drawing.Size(19, 60)
        Me.lblKojogaku.TabIndex = 589
        Me.lblKojogaku.Text = "控除税額"
        '
        'lblSashihiki
        '
        Me.lblSashihiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihiki.Location = New System.Drawing.Point(12, 881)
        Me.lblSashihiki.Name = "lblSashihiki"
        Me.lblSashihiki.Size = New System.Drawing.Size(19, 32)
        Me.lblSashihiki.TabIndex = 588
        Me.lblSashihiki.Text = "差引"
        '
        'lblFhyo2Kingaku41
        '
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku41.Appearance = Appearance106
        Me.lblFhyo2Kingaku41.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku41.JustifyFull = True
        Me.lblFhyo2Kingaku41.JustifyPaddingLeft = 8
        Me.lblFhyo2Kingaku41.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku41.Location = New System.Drawing.Point(63, 130)
        Me.lblFhyo2Kingaku41.Name = "lblFhyo2Kingaku41"
        Me.lblFhyo2Kingaku41.Size = New System.Drawing.Size(466, 16)
        Me.lblFhyo2Kingaku41.TabIndex = 584
        Me.lblFhyo2Kingaku41.Text = "課税資産の譲渡等の対価の額（①＋②＋③）"
        '
        'lblFhyo2Kingaku71
        '
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku71.Appearance = Appearance107
        Me.lblFhyo2Kingaku71.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku71.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku71.JustifyFull = True
        Me.lblFhyo2Kingaku71.JustifyPaddingLeft = 8
        Me.lblFhyo2Kingaku71.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku71.Location = New System.Drawing.Point(63, 248)
        Me.lblFhyo2Kingaku71.Name = "lblFhyo2Kingaku71"
        Me.lblFhyo2Kingaku71.Size = New System.Drawing.Size(466, 16)
        Me.lblFhyo2Kingaku71.TabIndex = 582
        Me.lblFhyo2Kingaku71.Text = "資産の譲渡等の対価の額（⑤＋⑥）"
        '
        'lblKazeiUriageRate1
        '
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate1.Appearance = Appearance108
        Me.lblKazeiUriageRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate1.JustifyFull = True
        Me.lblKazeiUriageRate1.JustifyPaddingLeft = 8
        Me.lblKazeiUriageRate1.Location = New System.Drawing.Point(25, 286)
        Me.lblKazeiUriageRate1.Name = "lblKazeiUriageRate1"
        Me.lblKazeiUriageRate1.Size = New System.Drawing.Size(495, 16)
        Me.lblKazeiUriageRate1.TabIndex = 581
        Me.lblKazeiUriageRate1.Text = "課税売上割合（④／⑦）"
        '
        'lblFhyo2Kingaku12No
        '
        Appearance109.BorderColor = System.Drawing.Color.Black
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku12No.Appearance = Appearance109
        Me.lblFhyo2Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku12No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku12No.Location = New System.Drawing.Point(529, 468)
        Me.lblFhyo2Kingaku12No.Name = "lblFhyo2Kingaku12No"
        Me.lblFhyo2Kingaku12No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku12No.TabIndex = 83
        Me.lblFhyo2Kingaku12No.Text = "⑫"
        '
        'lblFhyo2Kingaku141
        '
        Appearance152.TextHAlignAsString = "Center"
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku141.Appearance = Appearance152
        Me.lblFhyo2Kingaku141.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku141.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku141.JustifyFull = True
        Me.lblFhyo2Kingaku141.JustifyPaddingLeft = 8
        Me.lblFhyo2Kingaku141.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku141.Location = New System.Drawing.Point(2, 557)
        Me.lblFhyo2Kingaku141.Name = "lblFhyo2Kingaku141"
        Me.lblFhyo2Kingaku141.Size = New System.Drawing.Size(528, 16)
        Me.lblFhyo2Kingaku141.TabIndex = 580
        Me.lblFhyo2Kingaku141.Text = "課税仕入れ等の税額の合計額（⑨＋⑪＋⑫±⑬）"
        '
        'lblFhyo2Kingaku20No
        '
        Appearance185.BorderColor = System.Drawing.Color.Black
        Appearance185.TextHAlignAsString = "Center"
        Appearance185.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku20No.Appearance = Appearance185
        Me.lblFhyo2Kingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku20No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku20No.Location = New System.Drawing.Point(529, 779)
        Me.lblFhyo2Kingaku20No.Name = "lblFhyo2Kingaku20No"
        Me.lblFhyo2Kingaku20No.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku20No.TabIndex = 108
        Me.lblFhyo2Kingaku20No.Text = "⑳"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine37.Location = New System.Drawing.Point(40, 779)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine37.TabIndex = 577
        Me.JalnorexLine37.TabStop = False
        '
        'lblTani
        '
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(716, 271)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(16, 8)
        Me.lblTani.TabIndex = 563
        Me.lblTani.Text = "％"
        '
        'txtFhyo2Kingaku24
        '
        Me.txtFhyo2Kingaku24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku24.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku24.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku24.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku24.Location = New System.Drawing.Point(568, 943)
        Me.txtFhyo2Kingaku24.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku24.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku24.Name = "txtFhyo2Kingaku24"
        Me.txtFhyo2Kingaku24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku24.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku24.TabIndex = 25
        Me.txtFhyo2Kingaku24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku24.Value = Nothing
        '
        'txtFhyo2Kingaku21
        '
        Me.txtFhyo2Kingaku21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku21.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku21.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku21.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku21.Location = New System.Drawing.Point(568, 826)
        Me.txtFhyo2Kingaku21.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku21.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku21.Name = "txtFhyo2Kingaku21"
        Me.txtFhyo2Kingaku21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku21.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku21.TabIndex = 22
        Me.txtFhyo2Kingaku21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku21.Value = Nothing
        '
        'txtFhyo2Kingaku20
        '
        Me.txtFhyo2Kingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku20.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku20.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku20.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku20.Location = New System.Drawing.Point(568, 787)
        Me.txtFhyo2Kingaku20.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku20.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku20.Name = "txtFhyo2Kingaku20"
        Me.txtFhyo2Kingaku20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku20.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku20.TabIndex = 21
        Me.txtFhyo2Kingaku20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku20.Value = Nothing
        '
        'txtFhyo2Kingaku17
        '
        Me.txtFhyo2Kingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku17.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku17.Location = New System.Drawing.Point(568, 669)
        Me.txtFhyo2Kingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku17.Name = "txtFhyo2Kingaku17"
        Me.txtFhyo2Kingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku17.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku17.TabIndex = 18
        Me.txtFhyo2Kingaku17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku17.Value = Nothing
        '
        'txtFhyo2Kingaku16
        '
        Me.txtFhyo2Kingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku16.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku16.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku16.Location = New System.Drawing.Point(568, 631)
        Me.txtFhyo2Kingaku16.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku16.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku16.Name = "txtFhyo2Kingaku16"
        Me.txtFhyo2Kingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku16.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku16.TabIndex = 17
        Me.txtFhyo2Kingaku16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku16.Value = Nothing
        '
        'txtFhyo2Kingaku10
        '
        Me.txtFhyo2Kingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku10.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku10.Location = New System.Drawing.Point(568, 398)
        Me.txtFhyo2Kingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku10.Name = "txtFhyo2Kingaku10"
        Me.txtFhyo2Kingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku10.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku10.TabIndex = 11
        Me.txtFhyo2Kingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku10.Value = Nothing
        '
        'txtFhyo2Kingaku6
        '
        Me.txtFhyo2Kingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku6.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku6.Location = New System.Drawing.Point(568, 204)
        Me.txtFhyo2Kingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku6.Name = "txtFhyo2Kingaku6"
        Me.txtFhyo2Kingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku6.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku6.TabIndex = 6
        Me.txtFhyo2Kingaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku6.Value = Nothing
        '
        'txtFhyo2Kingaku3
        '
        Me.txtFhyo2Kingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku3.Location = New System.Drawing.Point(568, 86)
        Me.txtFhyo2Kingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku3.Name = "txtFhyo2Kingaku3"
        Me.txtFhyo2Kingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku3.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku3.TabIndex = 3
        Me.txtFhyo2Kingaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku3.Value = Nothing
        '
        'txtFhyo2Kingaku2
        '
        Me.txtFhyo2Kingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnZero
        Me.txtFhyo2Kingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2Kingaku2.Location = New System.Drawing.Point(568, 45)
        Me.txtFhyo2Kingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku2.Name = "txtFhyo2Kingaku2"
        Me.txtFhyo2Kingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku2.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo2Kingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Inside, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.NotShown, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku2.TabIndex = 1
        Me.txtFhyo2Kingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku2.Value = Nothing

    End Sub
End Class
