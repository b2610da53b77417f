Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerFuhyo4
    Inherits frmShz8PerTreePageBase


#Region " Windows フォーム デザイナで生成されたコード "



    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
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
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo4Kingaku3x2
        '
        Me.lblFhyo4Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4Kingaku3x2.JustifyFull = True
        Me.lblFhyo4Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo4Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo4Kingaku3x2.Location = New System.Drawing.Point(2, 124)
        Me.lblFhyo4Kingaku3x2.Name = "lblFhyo4Kingaku3x2"
        Me.lblFhyo4Kingaku3x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4Kingaku3x2.TabIndex = 22
        Me.lblFhyo4Kingaku3x2.Text = "係る消費税額"
        '
        'lblFhyo4Kingaku3x1
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Bottom"
        Me.lblFhyo4Kingaku3x1.Appearance = appearance1
        Me.lblFhyo4Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4Kingaku3x1.JustifyFull = True
        Me.lblFhyo4Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo4Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo4Kingaku3x1.Location = New System.Drawing.Point(2, 104)
        Me.lblFhyo4Kingaku3x1.Name = "lblFhyo4Kingaku3x1"
        Me.lblFhyo4Kingaku3x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4Kingaku3x1.TabIndex = 21
        Me.lblFhyo4Kingaku3x1.Text = "貸倒回収に"
        '
        'lblKomokuBango2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKomokuBango2.Appearance = appearance2
        Me.lblKomokuBango2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango2.Location = New System.Drawing.Point(158, 64)
        Me.lblKomokuBango2.Name = "lblKomokuBango2"
        Me.lblKomokuBango2.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango2.TabIndex = 16
        Me.lblKomokuBango2.Text = "②"
        '
        'lblFhyo4Kingaku2
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo4Kingaku2.Appearance = appearance3
        Me.lblFhyo4Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4Kingaku2.JustifyFull = True
        Me.lblFhyo4Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo4Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo4Kingaku2.Location = New System.Drawing.Point(2, 64)
        Me.lblFhyo4Kingaku2.Name = "lblFhyo4Kingaku2"
        Me.lblFhyo4Kingaku2.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo4Kingaku2.TabIndex = 15
        Me.lblFhyo4Kingaku2.Text = "消費税額"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 144)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine13.TabIndex = 68
        Me.JalnorexLine13.TabStop = False
        '
        'lblFhyo4Kingaku1
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo4Kingaku1.Appearance = appearance4
        Me.lblFhyo4Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4Kingaku1.JustifyFull = True
        Me.lblFhyo4Kingaku1.JustifyPaddingLeft = 1
        Me.lblFhyo4Kingaku1.JustifyPaddingRight = 1
        Me.lblFhyo4Kingaku1.Location = New System.Drawing.Point(2, 22)
        Me.lblFhyo4Kingaku1.Name = "lblFhyo4Kingaku1"
        Me.lblFhyo4Kingaku1.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo4Kingaku1.TabIndex = 9
        Me.lblFhyo4Kingaku1.Text = "課税標準額"
        '
        'lblKomokuBango1
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKomokuBango1.Appearance = appearance5
        Me.lblKomokuBango1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango1.Location = New System.Drawing.Point(158, 22)
        Me.lblKomokuBango1.Name = "lblKomokuBango1"
        Me.lblKomokuBango1.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango1.TabIndex = 10
        Me.lblKomokuBango1.Text = "①"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 22)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 656)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine9.Location = New System.Drawing.Point(661, 22)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 656)
        Me.JalnorexLine9.TabIndex = 55
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine7.Location = New System.Drawing.Point(339, 22)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 656)
        Me.JalnorexLine7.TabIndex = 53
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 22)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 656)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 678)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 678)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(822, 2)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine2.LineWidth = 0
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(824, 0)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 680)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblYen4
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = appearance6
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(803, 23)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 15)
        Me.lblYen4.TabIndex = 865
        Me.lblYen4.Text = "円"
        '
        'lblYen2
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = appearance7
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(481, 23)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 867
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BackgroundColorOnly
        Me.JalnorexLine52.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(822, 679)
        Me.JalnorexLine52.TabIndex = 871
        Me.JalnorexLine52.TabStop = False
        '
        'lblTitle2
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = appearance8
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(62, 32)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(347, 16)
        Me.lblTitle2.TabIndex = 2
        Me.lblTitle2.Text = "兼地方消費税の課税標準となる消費税額計算表"
        '
        'lblTitle1
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = appearance9
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(288, 16)
        Me.lblTitle1.TabIndex = 1
        Me.lblTitle1.Text = "付表４ 旧・新税率別、消費税額計算表"
        '
        'pnlTableHeader
        '
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine48)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine49)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine50)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine51)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlTableHeader.Controls.Add(Me.lblTotalD2)
        Me.pnlTableHeader.Controls.Add(Me.lblTotalD1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuC2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuC1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlTableHeader.Controls.Add(Me.lblKbn)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlTableHeader.Location = New System.Drawing.Point(4, 58)
        Me.pnlTableHeader.Name = "pnlTableHeader"
        Me.pnlTableHeader.Size = New System.Drawing.Size(824, 41)
        Me.pnlTableHeader.TabIndex = 4
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine45.TabIndex = 860
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine48.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine48.TabIndex = 876
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine49.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine49.TabIndex = 875
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine50.Location = New System.Drawing.Point(339, -329)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 698)
        Me.JalnorexLine50.TabIndex = 874
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine51.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine51.TabIndex = 873
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine47.LineWidth = 2
        Me.JalnorexLine47.Location = New System.Drawing.Point(2, 39)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine47.TabIndex = 872
        Me.JalnorexLine47.TabStop = False
        '
        'lblTotalD2
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblTotalD2.Appearance = appearance10
        Me.lblTotalD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalD2.Location = New System.Drawing.Point(662, 22)
        Me.lblTotalD2.Name = "lblTotalD2"
        Me.lblTotalD2.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalD2.TabIndex = 871
        Me.lblTotalD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblTotalD1
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Bottom"
        Me.lblTotalD1.Appearance = appearance11
        Me.lblTotalD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalD1.Location = New System.Drawing.Point(662, 2)
        Me.lblTotalD1.Name = "lblTotalD1"
        Me.lblTotalD1.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalD1.TabIndex = 870
        Me.lblTotalD1.Text = "合計 Ｄ"
        '
        'lblZeiritsuC2
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblZeiritsuC2.Appearance = appearance12
        Me.lblZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC2.Location = New System.Drawing.Point(501, 22)
        Me.lblZeiritsuC2.Name = "lblZeiritsuC2"
        Me.lblZeiritsuC2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuC2.TabIndex = 869
        Me.lblZeiritsuC2.Text = "Ｃ"
        '
        'lblZeiritsuC1
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuC1.Appearance = appearance13
        Me.lblZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC1.Location = New System.Drawing.Point(501, 2)
        Me.lblZeiritsuC1.Name = "lblZeiritsuC1"
        Me.lblZeiritsuC1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuC1.TabIndex = 868
        Me.lblZeiritsuC1.Text = "税率6.3％適用分"
        '
        'lblZeiritsuB2
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblZeiritsuB2.Appearance = appearance14
        Me.lblZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB2.Location = New System.Drawing.Point(340, 22)
        Me.lblZeiritsuB2.Name = "lblZeiritsuB2"
        Me.lblZeiritsuB2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuB2.TabIndex = 867
        Me.lblZeiritsuB2.Text = "Ｂ"
        '
        'lblZeiritsuB1
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1.Appearance = appearance15
        Me.lblZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1.Location = New System.Drawing.Point(340, 2)
        Me.lblZeiritsuB1.Name = "lblZeiritsuB1"
        Me.lblZeiritsuB1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuB1.TabIndex = 866
        Me.lblZeiritsuB1.Text = "税率４％適用分"
        '
        'lblZeiritsuA2
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblZeiritsuA2.Appearance = appearance16
        Me.lblZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA2.Location = New System.Drawing.Point(179, 22)
        Me.lblZeiritsuA2.Name = "lblZeiritsuA2"
        Me.lblZeiritsuA2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuA2.TabIndex = 865
        Me.lblZeiritsuA2.Text = "Ａ"
        '
        'lblZeiritsuA1
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1.Appearance = appearance17
        Me.lblZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA1.Location = New System.Drawing.Point(179, 2)
        Me.lblZeiritsuA1.Name = "lblZeiritsuA1"
        Me.lblZeiritsuA1.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuA1.TabIndex = 864
        Me.lblZeiritsuA1.Text = "税率３％適用分"
        '
        'lblKbn
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = appearance18
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.JustifyPaddingLeft = 20
        Me.lblKbn.JustifyPaddingRight = 20
        Me.lblKbn.Location = New System.Drawing.Point(2, 2)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(176, 40)
        Me.lblKbn.TabIndex = 863
        Me.lblKbn.Text = "区分"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine46.TabIndex = 862
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine44.LineWidth = 2
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine44.TabIndex = 861
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine42.Location = New System.Drawing.Point(1, 40)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(735, 1)
        Me.JalnorexLine42.TabIndex = 534
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BackgroundColorOnly
        Me.JalnorexLine43.Location = New System.Drawing.Point(40, -150)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine43.TabIndex = 594
        Me.JalnorexLine43.TabStop = False
        '
        'frmShz8PerFuhyo4
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlTableHeader)
        Me.Controls.Add(Me.lblKeikaSochiKazeiKikan3)
        Me.Controls.Add(Me.lblKeikaSochiKazeiKikan2)
        Me.Controls.Add(Me.lblKeikaSochiKazeiKikan1)
        Me.Controls.Add(Me.pnlTableBody)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerFuhyo4"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.pnlTableBody, 0)
        Me.Controls.SetChildIndex(Me.lblKeikaSochiKazeiKikan1, 0)
        Me.Controls.SetChildIndex(Me.lblKeikaSochiKazeiKikan2, 0)
        Me.Controls.SetChildIndex(Me.lblKeikaSochiKazeiKikan3, 0)
        Me.Controls.SetChildIndex(Me.pnlTableHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlTableBody.ResumeLayout(False)
        CType(Me.txtFhyo4Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku16D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku15D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTableHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
