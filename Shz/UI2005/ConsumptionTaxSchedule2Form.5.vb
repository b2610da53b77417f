Partial Public Class frmShz8PerFuhyo2
    Inherits frmShz8PerTreePageBase


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()


        Dim _Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim _Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim _Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim _Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim _Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim _Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim _Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim _Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim _Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(490, 118)
        Me.JalnorexLine3.TabIndex = 52
        Me.JalnorexLine3.TabStop = False
        '
        'lblFhyo2Kingaku31
        '
        _Appearance56.BorderColor = System.Drawing.Color.Black
        _Appearance56.TextHAlignAsString = "Center"
        _Appearance56.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku31.Appearance = _Appearance56
        Me.lblFhyo2Kingaku31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku31.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku31.Location = New System.Drawing.Point(80, 78)
        Me.lblFhyo2Kingaku31.Name = "lblFhyo2Kingaku31"
        Me.lblFhyo2Kingaku31.Size = New System.Drawing.Size(450, 40)
        Me.lblFhyo2Kingaku31.TabIndex = 51
        Me.lblFhyo2Kingaku31.Text = "非課税資産の輸出等の金額、海外支店等へ移送した資産の価額"
        '
        'lblFhyo2Kingaku21
        '
        _Appearance49.BorderColor = System.Drawing.Color.Black
        _Appearance49.TextHAlignAsString = "Center"
        _Appearance49.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku21.Appearance = _Appearance49
        Me.lblFhyo2Kingaku21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku21.JustifyFull = True
        Me.lblFhyo2Kingaku21.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku21.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku21.Location = New System.Drawing.Point(80, 39)
        Me.lblFhyo2Kingaku21.Name = "lblFhyo2Kingaku21"
        Me.lblFhyo2Kingaku21.Size = New System.Drawing.Size(450, 40)
        Me.lblFhyo2Kingaku21.TabIndex = 50
        Me.lblFhyo2Kingaku21.Text = "免税売上額"
        '
        'lblFhyo2Kingaku11
        '
        _Appearance50.BorderColor = System.Drawing.Color.Black
        _Appearance50.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku11.Appearance = _Appearance50
        Me.lblFhyo2Kingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku11.JustifyFull = True
        Me.lblFhyo2Kingaku11.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku11.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku11.Location = New System.Drawing.Point(80, -1)
        Me.lblFhyo2Kingaku11.Name = "lblFhyo2Kingaku11"
        Me.lblFhyo2Kingaku11.Size = New System.Drawing.Size(450, 41)
        Me.lblFhyo2Kingaku11.TabIndex = 49
        Me.lblFhyo2Kingaku11.Text = "課税売上額（税抜き）"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine2.Location = New System.Drawing.Point(40, -1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(490, 158)
        Me.JalnorexLine2.TabIndex = 48
        Me.JalnorexLine2.TabStop = False
        '
        'lblFhyo2Kingaku12
        '
        _Appearance51.BorderColor = System.Drawing.Color.Black
        _Appearance51.TextHAlignAsString = "Center"
        _Appearance51.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku12.Appearance = _Appearance51
        Me.lblFhyo2Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku12.Location = New System.Drawing.Point(529, -1)
        Me.lblFhyo2Kingaku12.Name = "lblFhyo2Kingaku12"
        Me.lblFhyo2Kingaku12.Size = New System.Drawing.Size(32, 41)
        Me.lblFhyo2Kingaku12.TabIndex = 46
        Me.lblFhyo2Kingaku12.Text = "①"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine6.Location = New System.Drawing.Point(560, -1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(177, 41)
        Me.JalnorexLine6.TabIndex = 47
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, -1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(561, 314)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo2Kingaku221
        '
        _Appearance53.BorderColor = System.Drawing.Color.Black
        _Appearance53.TextHAlignAsString = "Center"
        _Appearance53.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku221.Appearance = _Appearance53
        Me.lblFhyo2Kingaku221.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku221.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku221.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku221.JustifyFull = True
        Me.lblFhyo2Kingaku221.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku221.JustifyPaddingRight = 11
        Me.lblFhyo2Kingaku221.Location = New System.Drawing.Point(0, 858)
        Me.lblFhyo2Kingaku221.Name = "lblFhyo2Kingaku221"
        Me.lblFhyo2Kingaku221.Size = New System.Drawing.Size(530, 40)
        Me.lblFhyo2Kingaku221.TabIndex = 106
        Me.lblFhyo2Kingaku221.Text = "貸倒回収に係る消費税額"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine34.Location = New System.Drawing.Point(40, 780)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine34.TabIndex = 570
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine35.Location = New System.Drawing.Point(40, 819)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine35.TabIndex = 572
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine36.Location = New System.Drawing.Point(40, 741)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine36.TabIndex = 576
        Me.JalnorexLine36.TabStop = False
        '
        'lblFhyo2Kingaku213
        '
        _Appearance52.BorderColor = System.Drawing.Color.Black
        _Appearance52.TextHAlignAsString = "Center"
        _Appearance52.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku213.Appearance = _Appearance52
        Me.lblFhyo2Kingaku213.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku213.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku213.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku213.Location = New System.Drawing.Point(529, 819)
        Me.lblFhyo2Kingaku213.Name = "lblFhyo2Kingaku213"
        Me.lblFhyo2Kingaku213.Size = New System.Drawing.Size(32, 40)
        Me.lblFhyo2Kingaku213.TabIndex = 114
        Me.lblFhyo2Kingaku213.Text = "21"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine38.Location = New System.Drawing.Point(40, 429)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(490, 40)
        Me.JalnorexLine38.TabIndex = 593
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 312)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(530, 196)
        Me.JalnorexLine12.TabIndex = 69
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 507)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(530, 40)
        Me.JalnorexLine47.TabIndex = 627
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 546)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(81, 157)
        Me.JalnorexLine44.TabIndex = 611
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine45.Location = New System.Drawing.Point(80, 546)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine45.TabIndex = 610
        Me.JalnorexLine45.TabStop = False
        '
        'lblFhyo2Kingaku141
        '
        _Appearance58.BorderColor = System.Drawing.Color.Black
        _Appearance58.TextHAlignAsString = "Center"
        _Appearance58.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku141.Appearance = _Appearance58
        Me.lblFhyo2Kingaku141.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku141.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo2Kingaku141.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku141.JustifyFull = True
        Me.lblFhyo2Kingaku141.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku141.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku141.Location = New System.Drawing.Point(120, 546)
        Me.lblFhyo2Kingaku141.Name = "lblFhyo2Kingaku141"
        Me.lblFhyo2Kingaku141.Size = New System.Drawing.Size(410, 40)
        Me.lblFhyo2Kingaku141.TabIndex = 608
        Me.lblFhyo2Kingaku141.Text = "⑫のうち、課税売上げにのみ要するもの"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine48.Location = New System.Drawing.Point(120, 585)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(410, 40)
        Me.JalnorexLine48.TabIndex = 628
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine46.Location = New System.Drawing.Point(120, 624)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(410, 40)
        Me.JalnorexLine46.TabIndex = 613
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine43.Location = New System.Drawing.Point(80, 663)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(450, 40)
        Me.JalnorexLine43.TabIndex = 614
        Me.JalnorexLine43.TabStop = False
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblKingaku)
        Me.pnlHeader.Controls.Add(Me.ItemLabel)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine39)
        Me.pnlHeader.Location = New System.Drawing.Point(16, 34)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(759, 42)
        Me.pnlHeader.TabIndex = 62
        '
        'lblKingaku
        '
        _Appearance54.BorderColor = System.Drawing.Color.Black
        _Appearance54.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = _Appearance54
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 30
        Me.lblKingaku.JustifyPaddingRight = 30
        Me.lblKingaku.Location = New System.Drawing.Point(560, 1)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(177, 40)
        Me.lblKingaku.TabIndex = 1
        Me.lblKingaku.Text = "金額"
        '
        'ItemLabel
        '
        _Appearance55.BorderColor = System.Drawing.Color.Black
        _Appearance55.TextVAlignAsString = "Middle"
        Me.ItemLabel.Appearance = _Appearance55
        Me.ItemLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ItemLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel.JustifyFull = True
        Me.ItemLabel.JustifyPaddingLeft = 100
        Me.ItemLabel.JustifyPaddingRight = 100
        Me.ItemLabel.Location = New System.Drawing.Point(1, 1)
        Me.ItemLabel.Name = "lblKomoku"
        Me.ItemLabel.Size = New System.Drawing.Size(560, 40)
        Me.ItemLabel.TabIndex = 0
        Me.ItemLabel.Text = "項目"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine39.LineWidth = 2
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(738, 42)
        Me.JalnorexLine39.TabIndex = 533
        Me.JalnorexLine39.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 857
        Me.uclFixGuide.TabStop = False
        '
        'frmShz8PerFuhyo2
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerFuhyo2"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtFhyo2Kingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo2Kingaku4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
