Partial Public Class frmShz8PerFuhyo1
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 41)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 656)
        Me.JalnorexLine9.TabIndex = 55
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 656)
        Me.JalnorexLine8.TabIndex = 54
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 656)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 656)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 656)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 656)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(822, 2)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 658)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblYen4
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = appearance1
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(803, 2)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 15)
        Me.lblYen4.TabIndex = 865
        Me.lblYen4.Text = "円"
        '
        'lblYen2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = appearance2
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(480, 2)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 867
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine49.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(823, 657)
        Me.JalnorexLine49.TabIndex = 869
        Me.JalnorexLine49.TabStop = False
        '
        'lblTotalD2
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblTotalD2.Appearance = appearance3
        Me.lblTotalD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalD2.Location = New System.Drawing.Point(662, 22)
        Me.lblTotalD2.Name = "lblTotalD2"
        Me.lblTotalD2.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalD2.TabIndex = 62
        Me.lblTotalD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblTotalD1
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Bottom"
        Me.lblTotalD1.Appearance = appearance4
        Me.lblTotalD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalD1.Location = New System.Drawing.Point(662, 2)
        Me.lblTotalD1.Name = "lblTotalD1"
        Me.lblTotalD1.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalD1.TabIndex = 61
        Me.lblTotalD1.Text = "合計 Ｄ"
        '
        'lblZeiritsuC2
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblZeiritsuC2.Appearance = appearance5
        Me.lblZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC2.Location = New System.Drawing.Point(501, 22)
        Me.lblZeiritsuC2.Name = "lblZeiritsuC2"
        Me.lblZeiritsuC2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuC2.TabIndex = 60
        Me.lblZeiritsuC2.Text = "Ｃ"
        '
        'lblZeiritsuC1
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuC1.Appearance = appearance6
        Me.lblZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC1.Location = New System.Drawing.Point(501, 2)
        Me.lblZeiritsuC1.Name = "lblZeiritsuC1"
        Me.lblZeiritsuC1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuC1.TabIndex = 59
        Me.lblZeiritsuC1.Text = "税率6.3％適用分"
        '
        'lblZeiritsuB2
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblZeiritsuB2.Appearance = appearance7
        Me.lblZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB2.Location = New System.Drawing.Point(340, 22)
        Me.lblZeiritsuB2.Name = "lblZeiritsuB2"
        Me.lblZeiritsuB2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuB2.TabIndex = 58
        Me.lblZeiritsuB2.Text = "Ｂ"
        '
        'lblZeiritsuB1
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1.Appearance = appearance8
        Me.lblZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1.Location = New System.Drawing.Point(340, 2)
        Me.lblZeiritsuB1.Name = "lblZeiritsuB1"
        Me.lblZeiritsuB1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuB1.TabIndex = 57
        Me.lblZeiritsuB1.Text = "税率４％適用分"
        '
        'lblZeiritsuA2
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblZeiritsuA2.Appearance = appearance9
        Me.lblZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA2.Location = New System.Drawing.Point(179, 22)
        Me.lblZeiritsuA2.Name = "lblZeiritsuA2"
        Me.lblZeiritsuA2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuA2.TabIndex = 56
        Me.lblZeiritsuA2.Text = "Ａ"
        '
        'lblZeiritsuA1
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1.Appearance = appearance10
        Me.lblZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA1.Location = New System.Drawing.Point(179, 2)
        Me.lblZeiritsuA1.Name = "lblZeiritsuA1"
        Me.lblZeiritsuA1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuA1.TabIndex = 5
        Me.lblZeiritsuA1.Text = "税率３％適用分"
        '
        'lblKbn
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = appearance11
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.JustifyPaddingLeft = 20
        Me.lblKbn.JustifyPaddingRight = 20
        Me.lblKbn.Location = New System.Drawing.Point(2, 2)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(176, 40)
        Me.lblKbn.TabIndex = 4
        Me.lblKbn.Text = "区分"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        '
        'lblKeikaSochiKazeiKikan1
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKeikaSochiKazeiKikan1.Appearance = appearance12
        Me.lblKeikaSochiKazeiKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeikaSochiKazeiKikan1.JustifyFull = True
        Me.lblKeikaSochiKazeiKikan1.Location = New System.Drawing.Point(618, 12)
        Me.lblKeikaSochiKazeiKikan1.Name = "lblKeikaSochiKazeiKikan1"
        Me.lblKeikaSochiKazeiKikan1.Size = New System.Drawing.Size(227, 40)
        Me.lblKeikaSochiKazeiKikan1.TabIndex = 862
        Me.lblKeikaSochiKazeiKikan1.Text = "()"
        '
        'lblKeikaSochiKazeiKikan2
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblKeikaSochiKazeiKikan2.Appearance = appearance13
        Me.lblKeikaSochiKazeiKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeikaSochiKazeiKikan2.JustifyFull = True
        Me.lblKeikaSochiKazeiKikan2.Location = New System.Drawing.Point(643, 14)
        Me.lblKeikaSochiKazeiKikan2.Name = "lblKeikaSochiKazeiKikan2"
        Me.lblKeikaSochiKazeiKikan2.Size = New System.Drawing.Size(177, 16)
        Me.lblKeikaSochiKazeiKikan2.TabIndex = 863
        Me.lblKeikaSochiKazeiKikan2.Text = "経過措置対象課税資産の"
        '
        'lblKeikaSochiKazeiKikan3
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblKeikaSochiKazeiKikan3.Appearance = appearance14
        Me.lblKeikaSochiKazeiKikan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeikaSochiKazeiKikan3.JustifyFull = True
        Me.lblKeikaSochiKazeiKikan3.Location = New System.Drawing.Point(643, 30)
        Me.lblKeikaSochiKazeiKikan3.Name = "lblKeikaSochiKazeiKikan3"
        Me.lblKeikaSochiKazeiKikan3.Size = New System.Drawing.Size(177, 16)
        Me.lblKeikaSochiKazeiKikan3.TabIndex = 864
        Me.lblKeikaSochiKazeiKikan3.Text = "譲渡等を含む課税期間用"
        '
        'pnlHeader
        '
        Me.pnlHeader.AutoScroll = True
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblTotalD2)
        Me.pnlHeader.Controls.Add(Me.lblTotalD1)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuC2)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuC1)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlHeader.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlHeader.Controls.Add(Me.lblKbn)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine48)
        Me.pnlHeader.Location = New System.Drawing.Point(4, 58)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(824, 43)
        Me.pnlHeader.TabIndex = 865
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(2, 42)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine44.TabIndex = 53
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.LineWidth = 2
        Me.JalnorexLine43.Location = New System.Drawing.Point(822, 2)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine43.TabIndex = 4
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine42.TabIndex = 2
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine45.TabIndex = 76
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine46.TabIndex = 77
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine47.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine47.TabIndex = 78
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 42)
        Me.JalnorexLine48.TabIndex = 869
        Me.JalnorexLine48.TabStop = False
        '
        'frmShz8PerFuhyo1
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lblKeikaSochiKazeiKikan3)
        Me.Controls.Add(Me.lblKeikaSochiKazeiKikan2)
        Me.Controls.Add(Me.lblKeikaSochiKazeiKikan1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerFuhyo1"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblKeikaSochiKazeiKikan1, 0)
        Me.Controls.SetChildIndex(Me.lblKeikaSochiKazeiKikan2, 0)
        Me.Controls.SetChildIndex(Me.lblKeikaSochiKazeiKikan3, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtFhyo1Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku16D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku15D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo1Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
