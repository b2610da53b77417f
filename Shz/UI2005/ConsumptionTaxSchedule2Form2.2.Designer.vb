Partial Public Class frmShzVR051Fuhyo21
    Inherits Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''コンポーネント初期化
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'pnlLabel
        '
        Me.pnlLabel.Controls.Add(Me.JalnorexLine44)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine37)
        Me.pnlLabel.Controls.Add(Me.JalnorexLine41)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku14)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku28No2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku28No1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27No2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27No1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku26x6)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku26x5)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku26x4)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku26x7)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku26x8)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27x5x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27x6)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27x5)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27x4)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27x7)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27x8)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku26x10x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku26x12x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku26x14x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku17x2)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27x10x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27x12x1)
        Me.pnlLabel.Controls.Add(Me.lblFhyo2_1Kingaku27x14x1)
        Me.pnlLabel.Location = New System.Drawing.Point(1, 1)
        Me.pnlLabel.Name = "pnlLabel"
        Me.pnlLabel.Size = New System.Drawing.Size(368, 1192)
        Me.pnlLabel.TabIndex = 2
        '
        'lblFhyo2_1Kingaku27x14x2
        '
        Me.lblFhyo2_1Kingaku27x14x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku27x14x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku27x14x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku27x14x2.Location = New System.Drawing.Point(243, 1131)
        Me.lblFhyo2_1Kingaku27x14x2.Name = "lblFhyo2_1Kingaku27x14x2"
        Me.lblFhyo2_1Kingaku27x14x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku27x14x2.TabIndex = 950
        Me.lblFhyo2_1Kingaku27x14x2.TabStop = False
        Me.lblFhyo2_1Kingaku27x14x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku27x12x2
        '
        Me.lblFhyo2_1Kingaku27x12x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku27x12x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku27x12x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku27x12x2.Location = New System.Drawing.Point(214, 1131)
        Me.lblFhyo2_1Kingaku27x12x2.Name = "lblFhyo2_1Kingaku27x12x2"
        Me.lblFhyo2_1Kingaku27x12x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku27x12x2.TabIndex = 953
        Me.lblFhyo2_1Kingaku27x12x2.TabStop = False
        Me.lblFhyo2_1Kingaku27x12x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku27x10x2
        '
        Me.lblFhyo2_1Kingaku27x10x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku27x10x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku27x10x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku27x10x2.Location = New System.Drawing.Point(182, 1131)
        Me.lblFhyo2_1Kingaku27x10x2.Name = "lblFhyo2_1Kingaku27x10x2"
        Me.lblFhyo2_1Kingaku27x10x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku27x10x2.TabIndex = 939
        Me.lblFhyo2_1Kingaku27x10x2.TabStop = False
        Me.lblFhyo2_1Kingaku27x10x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku26x14x2
        '
        Me.lblFhyo2_1Kingaku26x14x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku26x14x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku26x14x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku26x14x2.Location = New System.Drawing.Point(243, 1091)
        Me.lblFhyo2_1Kingaku26x14x2.Name = "lblFhyo2_1Kingaku26x14x2"
        Me.lblFhyo2_1Kingaku26x14x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku26x14x2.TabIndex = 950
        Me.lblFhyo2_1Kingaku26x14x2.TabStop = False
        Me.lblFhyo2_1Kingaku26x14x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku26x12x2
        '
        Me.lblFhyo2_1Kingaku26x12x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku26x12x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku26x12x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku26x12x2.Location = New System.Drawing.Point(214, 1091)
        Me.lblFhyo2_1Kingaku26x12x2.Name = "lblFhyo2_1Kingaku26x12x2"
        Me.lblFhyo2_1Kingaku26x12x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku26x12x2.TabIndex = 950
        Me.lblFhyo2_1Kingaku26x12x2.TabStop = False
        Me.lblFhyo2_1Kingaku26x12x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku26x10x2
        '
        Me.lblFhyo2_1Kingaku26x10x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku26x10x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku26x10x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku26x10x2.Location = New System.Drawing.Point(182, 1091)
        Me.lblFhyo2_1Kingaku26x10x2.Name = "lblFhyo2_1Kingaku26x10x2"
        Me.lblFhyo2_1Kingaku26x10x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku26x10x2.TabIndex = 936
        Me.lblFhyo2_1Kingaku26x10x2.TabStop = False
        Me.lblFhyo2_1Kingaku26x10x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku27x7x2
        '
        Me.lblFhyo2_1Kingaku27x7x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku27x7x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku27x7x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku27x7x2.Location = New System.Drawing.Point(111, 1131)
        Me.lblFhyo2_1Kingaku27x7x2.Name = "lblFhyo2_1Kingaku27x7x2"
        Me.lblFhyo2_1Kingaku27x7x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku27x7x2.TabIndex = 984
        Me.lblFhyo2_1Kingaku27x7x2.TabStop = False
        Me.lblFhyo2_1Kingaku27x7x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku26x7x2
        '
        Me.lblFhyo2_1Kingaku26x7x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku26x7x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku26x7x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku26x7x2.Location = New System.Drawing.Point(111, 1091)
        Me.lblFhyo2_1Kingaku26x7x2.Name = "lblFhyo2_1Kingaku26x7x2"
        Me.lblFhyo2_1Kingaku26x7x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku26x7x2.TabIndex = 978
        Me.lblFhyo2_1Kingaku26x7x2.TabStop = False
        Me.lblFhyo2_1Kingaku26x7x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku26x5x2
        '
        Me.lblFhyo2_1Kingaku26x5x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku26x5x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku26x5x2.IsEllipse = True
        Me.lblFhyo2_1Kingaku26x5x2.Location = New System.Drawing.Point(72, 1091)
        Me.lblFhyo2_1Kingaku26x5x2.Name = "lblFhyo2_1Kingaku26x5x2"
        Me.lblFhyo2_1Kingaku26x5x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku26x5x2.TabIndex = 975
        Me.lblFhyo2_1Kingaku26x5x2.TabStop = False
        Me.lblFhyo2_1Kingaku26x5x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku12x2
        '
        appearance126.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku12x2.Appearance = appearance126
        Me.lblFhyo2_1Kingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku12x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku12x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku12x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku12x2.Location = New System.Drawing.Point(35, 513)
        Me.lblFhyo2_1Kingaku12x2.Name = "lblFhyo2_1Kingaku12x2"
        Me.lblFhyo2_1Kingaku12x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku12x2.TabIndex = 967
        Me.lblFhyo2_1Kingaku12x2.Text = "経過措置により課税仕入れに係る消費税額とみなされる額"
        '
        'lblFhyo2_1Kingaku12x1
        '
        appearance127.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku12x1.Appearance = appearance127
        Me.lblFhyo2_1Kingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku12x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku12x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku12x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku12x1.Location = New System.Drawing.Point(35, 494)
        Me.lblFhyo2_1Kingaku12x1.Name = "lblFhyo2_1Kingaku12x1"
        Me.lblFhyo2_1Kingaku12x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku12x1.TabIndex = 966
        Me.lblFhyo2_1Kingaku12x1.Text = "適格請求書発行事業者以外の者から行った課税仕入れに係る"
        '
        'lblFhyo2_1Kingaku11x1
        '
        appearance128.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku11x1.Appearance = appearance128
        Me.lblFhyo2_1Kingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku11x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku11x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku11x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku11x1.Location = New System.Drawing.Point(35, 453)
        Me.lblFhyo2_1Kingaku11x1.Name = "lblFhyo2_1Kingaku11x1"
        Me.lblFhyo2_1Kingaku11x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku11x1.TabIndex = 964
        Me.lblFhyo2_1Kingaku11x1.Text = "適格請求書発行事業者以外の者から行った課税仕入れに係る"
        '
        'lblFhyo2_1Kingaku11x2
        '
        appearance3.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku11x2.Appearance = appearance3
        Me.lblFhyo2_1Kingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku11x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku11x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku11x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku11x2.Location = New System.Drawing.Point(35, 473)
        Me.lblFhyo2_1Kingaku11x2.Name = "lblFhyo2_1Kingaku11x2"
        Me.lblFhyo2_1Kingaku11x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku11x2.TabIndex = 965
        Me.lblFhyo2_1Kingaku11x2.Text = "経過措置の適用を受ける課税仕入れに係る支払対価の額(税込み)"
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine74.Location = New System.Drawing.Point(34, 616)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine74.TabIndex = 963
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine71.Location = New System.Drawing.Point(34, 657)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine71.TabIndex = 962
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine66.Location = New System.Drawing.Point(34, 1108)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine66.TabIndex = 940
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(34, 1067)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine35.TabIndex = 896
        Me.JalnorexLine35.TabStop = False
        '
        'lblFhyo2_1Kingaku26x2
        '
        appearance4.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku26x2.Appearance = appearance4
        Me.lblFhyo2_1Kingaku26x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku26x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku26x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku26x2.Location = New System.Drawing.Point(28, 1091)
        Me.lblFhyo2_1Kingaku26x2.Name = "lblFhyo2_1Kingaku26x2"
        Me.lblFhyo2_1Kingaku26x2.Size = New System.Drawing.Size(18, 18)
        Me.lblFhyo2_1Kingaku26x2.TabIndex = 961
        Me.lblFhyo2_1Kingaku26x2.Text = "〔"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine67.Location = New System.Drawing.Point(0, 1149)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine67.TabIndex = 941
        Me.JalnorexLine67.TabStop = False
        '
        'lblFhyo2_1Kingaku28x1
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku28x1.Appearance = appearance5
        Me.lblFhyo2_1Kingaku28x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku28x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku28x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku28x1.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku28x1.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku28x1.Location = New System.Drawing.Point(2, 1150)
        Me.lblFhyo2_1Kingaku28x1.Name = "lblFhyo2_1Kingaku28x1"
        Me.lblFhyo2_1Kingaku28x1.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo2_1Kingaku28x1.TabIndex = 106
        Me.lblFhyo2_1Kingaku28x1.Text = "貸倒回収に係る消費税額"
        '
        'lblFhyo2_1Kingaku27x2
        '
        appearance6.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku27x2.Appearance = appearance6
        Me.lblFhyo2_1Kingaku27x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku27x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku27x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku27x2.Location = New System.Drawing.Point(28, 1131)
        Me.lblFhyo2_1Kingaku27x2.Name = "lblFhyo2_1Kingaku27x2"
        Me.lblFhyo2_1Kingaku27x2.Size = New System.Drawing.Size(18, 18)
        Me.lblFhyo2_1Kingaku27x2.TabIndex = 960
        Me.lblFhyo2_1Kingaku27x2.Text = "〔"
        '
        'lblFhyo2_1Kingaku27x9
        '
        appearance7.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku27x9.Appearance = appearance7
        Me.lblFhyo2_1Kingaku27x9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x9.JustifyFull = True
        Me.lblFhyo2_1Kingaku27x9.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku27x9.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku27x9.Location = New System.Drawing.Point(164, 1131)
        Me.lblFhyo2_1Kingaku27x9.Name = "lblFhyo2_1Kingaku27x9"
        Me.lblFhyo2_1Kingaku27x9.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_1Kingaku27x9.TabIndex = 959
        Me.lblFhyo2_1Kingaku27x9.Text = "±"
        '
        'lblFhyo2_1Kingaku25x2
        '
        appearance8.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku25x2.Appearance = appearance8
        Me.lblFhyo2_1Kingaku25x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku25x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku25x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku25x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku25x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku25x2.Location = New System.Drawing.Point(35, 1047)
        Me.lblFhyo2_1Kingaku25x2.Name = "lblFhyo2_1Kingaku25x2"
        Me.lblFhyo2_1Kingaku25x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku25x2.TabIndex = 958
        Me.lblFhyo2_1Kingaku25x2.Text = "に供した（譲渡した）場合の加算額"
        '
        'lblFhyo2_1Kingaku25x1
        '
        appearance11.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku25x1.Appearance = appearance11
        Me.lblFhyo2_1Kingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku25x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku25x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku25x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku25x1.Location = New System.Drawing.Point(35, 1027)
        Me.lblFhyo2_1Kingaku25x1.Name = "lblFhyo2_1Kingaku25x1"
        Me.lblFhyo2_1Kingaku25x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku25x1.TabIndex = 957
        Me.lblFhyo2_1Kingaku25x1.Text = "居住用賃貸建物を課税賃貸用"
        '
        'lblFhyo2_1Kingaku23No2
        '
        Me.lblFhyo2_1Kingaku23No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku23No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku23No2.IsEllipse = True
        Me.lblFhyo2_1Kingaku23No2.Location = New System.Drawing.Point(351, 959)
        Me.lblFhyo2_1Kingaku23No2.Name = "lblFhyo2_1Kingaku23No2"
        Me.lblFhyo2_1Kingaku23No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku23No2.TabIndex = 956
        Me.lblFhyo2_1Kingaku23No2.TabStop = False
        Me.lblFhyo2_1Kingaku23No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku23No1
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku23No1.Appearance = appearance9
        Me.lblFhyo2_1Kingaku23No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku23No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku23No1.Location = New System.Drawing.Point(348, 945)
        Me.lblFhyo2_1Kingaku23No1.Name = "lblFhyo2_1Kingaku23No1"
        Me.lblFhyo2_1Kingaku23No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku23No1.TabIndex = 955
        Me.lblFhyo2_1Kingaku23No1.Text = "23"
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine59.Location = New System.Drawing.Point(34, 1026)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine59.TabIndex = 954
        Me.JalnorexLine59.TabStop = False
        '
        'lblFhyo2_1Kingaku27x3
        '
        appearance15.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku27x3.Appearance = appearance15
        Me.lblFhyo2_1Kingaku27x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x3.JustifyFull = True
        Me.lblFhyo2_1Kingaku27x3.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku27x3.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku27x3.Location = New System.Drawing.Point(256, 1132)
        Me.lblFhyo2_1Kingaku27x3.Name = "lblFhyo2_1Kingaku27x3"
        Me.lblFhyo2_1Kingaku27x3.Size = New System.Drawing.Size(91, 18)
        Me.lblFhyo2_1Kingaku27x3.TabIndex = 937
        Me.lblFhyo2_1Kingaku27x3.Text = "〕がマイナスの時"
        '
        'lblFhyo2_1Kingaku26x3
        '
        appearance13.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku26x3.Appearance = appearance13
        Me.lblFhyo2_1Kingaku26x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x3.JustifyFull = True
        Me.lblFhyo2_1Kingaku26x3.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku26x3.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku26x3.Location = New System.Drawing.Point(256, 1092)
        Me.lblFhyo2_1Kingaku26x3.Name = "lblFhyo2_1Kingaku26x3"
        Me.lblFhyo2_1Kingaku26x3.Size = New System.Drawing.Size(91, 18)
        Me.lblFhyo2_1Kingaku26x3.TabIndex = 934
        Me.lblFhyo2_1Kingaku26x3.Text = "〕がプラスの時"
        '
        'lblFhyo2_1Kingaku27x11
        '
        appearance17.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku27x11.Appearance = appearance17
        Me.lblFhyo2_1Kingaku27x11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x11.JustifyFull = True
        Me.lblFhyo2_1Kingaku27x11.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku27x11.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku27x11.Location = New System.Drawing.Point(195, 1131)
        Me.lblFhyo2_1Kingaku27x11.Name = "lblFhyo2_1Kingaku27x11"
        Me.lblFhyo2_1Kingaku27x11.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_1Kingaku27x11.TabIndex = 951
        Me.lblFhyo2_1Kingaku27x11.Text = "±"
        '
        'lblFhyo2_1Kingaku27x13
        '
        appearance19.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku27x13.Appearance = appearance19
        Me.lblFhyo2_1Kingaku27x13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku27x13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku27x13.JustifyFull = True
        Me.lblFhyo2_1Kingaku27x13.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku27x13.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku27x13.Location = New System.Drawing.Point(226, 1131)
        Me.lblFhyo2_1Kingaku27x13.Name = "lblFhyo2_1Kingaku27x13"
        Me.lblFhyo2_1Kingaku27x13.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_1Kingaku27x13.TabIndex = 948
        Me.lblFhyo2_1Kingaku27x13.Text = "＋"
        '
        'lblFhyo2_1Kingaku26x13
        '
        appearance20.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku26x13.Appearance = appearance20
        Me.lblFhyo2_1Kingaku26x13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x13.JustifyFull = True
        Me.lblFhyo2_1Kingaku26x13.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku26x13.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku26x13.Location = New System.Drawing.Point(226, 1091)
        Me.lblFhyo2_1Kingaku26x13.Name = "lblFhyo2_1Kingaku26x13"
        Me.lblFhyo2_1Kingaku26x13.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_1Kingaku26x13.TabIndex = 948
        Me.lblFhyo2_1Kingaku26x13.Text = "＋"
        '
        'lblFhyo2_1Kingaku26x9
        '
        appearance21.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku26x9.Appearance = appearance21
        Me.lblFhyo2_1Kingaku26x9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x9.JustifyFull = True
        Me.lblFhyo2_1Kingaku26x9.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku26x9.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku26x9.Location = New System.Drawing.Point(164, 1091)
        Me.lblFhyo2_1Kingaku26x9.Name = "lblFhyo2_1Kingaku26x9"
        Me.lblFhyo2_1Kingaku26x9.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_1Kingaku26x9.TabIndex = 948
        Me.lblFhyo2_1Kingaku26x9.Text = "±"
        '
        'lblFhyo2_1Kingaku26x11
        '
        appearance23.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku26x11.Appearance = appearance23
        Me.lblFhyo2_1Kingaku26x11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26x11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26x11.JustifyFull = True
        Me.lblFhyo2_1Kingaku26x11.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku26x11.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku26x11.Location = New System.Drawing.Point(195, 1091)
        Me.lblFhyo2_1Kingaku26x11.Name = "lblFhyo2_1Kingaku26x11"
        Me.lblFhyo2_1Kingaku26x11.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_1Kingaku26x11.TabIndex = 948
        Me.lblFhyo2_1Kingaku26x11.Text = "±"
        '
        'lblFhyo2_1Kingaku21No2
        '
        Me.lblFhyo2_1Kingaku21No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku21No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku21No2.IsEllipse = True
        Me.lblFhyo2_1Kingaku21No2.Location = New System.Drawing.Point(351, 877)
        Me.lblFhyo2_1Kingaku21No2.Name = "lblFhyo2_1Kingaku21No2"
        Me.lblFhyo2_1Kingaku21No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku21No2.TabIndex = 947
        Me.lblFhyo2_1Kingaku21No2.TabStop = False
        Me.lblFhyo2_1Kingaku21No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiUriageRateNo
        '
        appearance25.TextHAlignAsString = "Center"
        appearance25.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRateNo.Appearance = appearance25
        Me.lblKazeiUriageRateNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRateNo.Location = New System.Drawing.Point(348, 330)
        Me.lblKazeiUriageRateNo.Name = "lblKazeiUriageRateNo"
        Me.lblKazeiUriageRateNo.Size = New System.Drawing.Size(19, 40)
        Me.lblKazeiUriageRateNo.TabIndex = 946
        Me.lblKazeiUriageRateNo.Text = "⑧"
        '
        'lblFhyo2_1Kingaku12No
        '
        appearance26.TextHAlignAsString = "Center"
        appearance26.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku12No.Appearance = appearance26
        Me.lblFhyo2_1Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku12No.Location = New System.Drawing.Point(348, 494)
        Me.lblFhyo2_1Kingaku12No.Name = "lblFhyo2_1Kingaku12No"
        Me.lblFhyo2_1Kingaku12No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku12No.TabIndex = 945
        Me.lblFhyo2_1Kingaku12No.Text = "⑫"
        '
        'lblFhyo2_1Kingaku11No
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku11No.Appearance = appearance1
        Me.lblFhyo2_1Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku11No.Location = New System.Drawing.Point(348, 453)
        Me.lblFhyo2_1Kingaku11No.Name = "lblFhyo2_1Kingaku11No"
        Me.lblFhyo2_1Kingaku11No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku11No.TabIndex = 944
        Me.lblFhyo2_1Kingaku11No.Text = "⑪"
        '
        'lblFhyo2_1Kingaku13
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku13.Appearance = appearance12
        Me.lblFhyo2_1Kingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku13.JustifyFull = True
        Me.lblFhyo2_1Kingaku13.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku13.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku13.Location = New System.Drawing.Point(35, 535)
        Me.lblFhyo2_1Kingaku13.Name = "lblFhyo2_1Kingaku13"
        Me.lblFhyo2_1Kingaku13.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku13.TabIndex = 942
        Me.lblFhyo2_1Kingaku13.Text = "特定課税仕入れに係る支払対価の額"
        '
        'lblFhyo2_1Kingaku24No2
        '
        Me.lblFhyo2_1Kingaku24No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku24No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku24No2.IsEllipse = True
        Me.lblFhyo2_1Kingaku24No2.Location = New System.Drawing.Point(351, 1000)
        Me.lblFhyo2_1Kingaku24No2.Name = "lblFhyo2_1Kingaku24No2"
        Me.lblFhyo2_1Kingaku24No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku24No2.TabIndex = 933
        Me.lblFhyo2_1Kingaku24No2.TabStop = False
        Me.lblFhyo2_1Kingaku24No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku22No2
        '
        Me.lblFhyo2_1Kingaku22No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku22No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku22No2.IsEllipse = True
        Me.lblFhyo2_1Kingaku22No2.Location = New System.Drawing.Point(351, 918)
        Me.lblFhyo2_1Kingaku22No2.Name = "lblFhyo2_1Kingaku22No2"
        Me.lblFhyo2_1Kingaku22No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku22No2.TabIndex = 932
        Me.lblFhyo2_1Kingaku22No2.TabStop = False
        Me.lblFhyo2_1Kingaku22No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_1Kingaku18x3
        '
        appearance18.TextHAlignAsString = "Right"
        appearance18.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku18x3.Appearance = appearance18
        Me.lblFhyo2_1Kingaku18x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku18x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku18x3.Location = New System.Drawing.Point(261, 760)
        Me.lblFhyo2_1Kingaku18x3.Name = "lblFhyo2_1Kingaku18x3"
        Me.lblFhyo2_1Kingaku18x3.Size = New System.Drawing.Size(86, 20)
        Me.lblFhyo2_1Kingaku18x3.TabIndex = 931
        Me.lblFhyo2_1Kingaku18x3.Text = "（⑰の金額）"

    End Sub

End Class
