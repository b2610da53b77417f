Partial Public Class frmShzV272Fuhyo22
    Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblFhyo22Kingaku225
        '
        Me.lblFhyo22Kingaku225.TabIndex = 934
        Me.lblFhyo22Kingaku225.Text = "〕がプラスの時"
        '
        'lblFhyo22Kingaku227
        '
        Me.lblFhyo22Kingaku227.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo22Kingaku227.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo22Kingaku227.IsEllipse = True
        Me.lblFhyo22Kingaku227.Location = New System.Drawing.Point(351, 959)
        Me.lblFhyo22Kingaku227.Name = "lblFhyo22Kingaku227"
        Me.lblFhyo22Kingaku227.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo22Kingaku227.TabIndex = 933
        Me.lblFhyo22Kingaku227.TabStop = False
        Me.lblFhyo22Kingaku227.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo22Kingaku214
        '
        Me.lblFhyo22Kingaku214.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo22Kingaku214.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo22Kingaku214.IsEllipse = True
        Me.lblFhyo22Kingaku214.Location = New System.Drawing.Point(351, 918)
        Me.lblFhyo22Kingaku214.Name = "lblFhyo22Kingaku214"
        Me.lblFhyo22Kingaku214.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo22Kingaku214.TabIndex = 932
        Me.lblFhyo22Kingaku214.TabStop = False
        Me.lblFhyo22Kingaku214.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo22Kingaku153
        '
        appearance1.TextHAlignAsString = "Right"
        appearance1.TextVAlignAsString = "Top"
        Me.lblFhyo22Kingaku153.Appearance = appearance1
        Me.lblFhyo22Kingaku153.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku153.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku153.Location = New System.Drawing.Point(261, 678)
        Me.lblFhyo22Kingaku153.Name = "lblFhyo22Kingaku153"
        Me.lblFhyo22Kingaku153.Size = New System.Drawing.Size(86, 20)
        Me.lblFhyo22Kingaku153.TabIndex = 931
        Me.lblFhyo22Kingaku153.Text = "（⑭の金額）"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.Location = New System.Drawing.Point(34, 40)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 167)
        Me.JalnorexLine64.TabIndex = 929
        Me.JalnorexLine64.TabStop = False
        '
        'lblFhyo22Kingaku12
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku12.Appearance = appearance3
        Me.lblFhyo22Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku12.Location = New System.Drawing.Point(348, 43)
        Me.lblFhyo22Kingaku12.Name = "lblFhyo22Kingaku12"
        Me.lblFhyo22Kingaku12.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku12.TabIndex = 46
        Me.lblFhyo22Kingaku12.Text = "①"
        '
        'lblFhyo22Kingaku11
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku11.Appearance = appearance5
        Me.lblFhyo22Kingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku11.JustifyFull = True
        Me.lblFhyo22Kingaku11.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku11.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku11.Location = New System.Drawing.Point(65, 42)
        Me.lblFhyo22Kingaku11.Name = "lblFhyo22Kingaku11"
        Me.lblFhyo22Kingaku11.Size = New System.Drawing.Size(282, 41)
        Me.lblFhyo22Kingaku11.TabIndex = 49
        Me.lblFhyo22Kingaku11.Text = "課税売上額（税抜き）"
        '
        'ItemNameLabel
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.ItemNameLabel.Appearance = appearance6
        Me.ItemNameLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNameLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNameLabel.JustifyFull = True
        Me.ItemNameLabel.JustifyPaddingLeft = 120
        Me.ItemNameLabel.JustifyPaddingRight = 120
        Me.ItemNameLabel.Location = New System.Drawing.Point(2, 2)
        Me.ItemNameLabel.Name = "ItemNameLabel"
        Me.ItemNameLabel.Size = New System.Drawing.Size(365, 38)
        Me.ItemNameLabel.TabIndex = 629
        Me.ItemNameLabel.Text = "項目"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 40)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine63.TabIndex = 928
        Me.JalnorexLine63.TabStop = False
        '
        'lblFhyo22Kingaku22
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku22.Appearance = appearance7
        Me.lblFhyo22Kingaku22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku22.Location = New System.Drawing.Point(348, 84)
        Me.lblFhyo22Kingaku22.Name = "lblFhyo22Kingaku22"
        Me.lblFhyo22Kingaku22.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku22.TabIndex = 58
        Me.lblFhyo22Kingaku22.Text = "②"
        '
        'lblFhyo22Kingaku21
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku21.Appearance = appearance8
        Me.lblFhyo22Kingaku21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku21.JustifyFull = True
        Me.lblFhyo22Kingaku21.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku21.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku21.Location = New System.Drawing.Point(65, 84)
        Me.lblFhyo22Kingaku21.Name = "lblFhyo22Kingaku21"
        Me.lblFhyo22Kingaku21.Size = New System.Drawing.Size(282, 40)
        Me.lblFhyo22Kingaku21.TabIndex = 50
        Me.lblFhyo22Kingaku21.Text = "免税売上額"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(64, 83)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(303, 1)
        Me.JalnorexLine62.TabIndex = 927
        Me.JalnorexLine62.TabStop = False
        '
        'lblFhyo22Kingaku33
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku33.Appearance = appearance11
        Me.lblFhyo22Kingaku33.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku33.Location = New System.Drawing.Point(348, 125)
        Me.lblFhyo22Kingaku33.Name = "lblFhyo22Kingaku33"
        Me.lblFhyo22Kingaku33.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku33.TabIndex = 59
        Me.lblFhyo22Kingaku33.Text = "③"
        '
        'lblFhyo22Kingaku32
        '
        appearance12.TextVAlignAsString = "Top"
        Me.lblFhyo22Kingaku32.Appearance = appearance12
        Me.lblFhyo22Kingaku32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku32.JustifyFull = True
        Me.lblFhyo22Kingaku32.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku32.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku32.Location = New System.Drawing.Point(65, 145)
        Me.lblFhyo22Kingaku32.Name = "lblFhyo22Kingaku32"
        Me.lblFhyo22Kingaku32.Size = New System.Drawing.Size(282, 20)
        Me.lblFhyo22Kingaku32.TabIndex = 631
        Me.lblFhyo22Kingaku32.Text = "海外支店等へ移送した資産の価額"
        '
        'lblFhyo22Kingaku31
        '
        appearance13.TextVAlignAsString = "Bottom"
        Me.lblFhyo22Kingaku31.Appearance = appearance13
        Me.lblFhyo22Kingaku31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku31.JustifyFull = True
        Me.lblFhyo22Kingaku31.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku31.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku31.Location = New System.Drawing.Point(65, 125)
        Me.lblFhyo22Kingaku31.Name = "lblFhyo22Kingaku31"
        Me.lblFhyo22Kingaku31.Size = New System.Drawing.Size(282, 20)
        Me.lblFhyo22Kingaku31.TabIndex = 51
        Me.lblFhyo22Kingaku31.Text = "非課税資産の輸出等の金額、"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(64, 124)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(303, 1)
        Me.JalnorexLine1.TabIndex = 926
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo22Kingaku41
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku41.Appearance = appearance14
        Me.lblFhyo22Kingaku41.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku41.JustifyFull = True
        Me.lblFhyo22Kingaku41.JustifyPaddingLeft = 10
        Me.lblFhyo22Kingaku41.JustifyPaddingRight = 10
        Me.lblFhyo22Kingaku41.Location = New System.Drawing.Point(35, 166)
        Me.lblFhyo22Kingaku41.Name = "lblFhyo22Kingaku41"
        Me.lblFhyo22Kingaku41.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku41.TabIndex = 584
        Me.lblFhyo22Kingaku41.Text = "課税資産の譲渡等の対価の額（①＋②＋③）"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(64, 165)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(303, 1)
        Me.JalnorexLine61.TabIndex = 925
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine59.TabIndex = 923
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(34, 370)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 247)
        Me.JalnorexLine58.TabIndex = 922
        Me.JalnorexLine58.TabStop = False
        '
        'lblFhyo22Kingaku42
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku42.Appearance = appearance15
        Me.lblFhyo22Kingaku42.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku42.Location = New System.Drawing.Point(348, 166)
        Me.lblFhyo22Kingaku42.Name = "lblFhyo22Kingaku42"
        Me.lblFhyo22Kingaku42.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku42.TabIndex = 60
        Me.lblFhyo22Kingaku42.Text = "④"
        '
        'lblFhyo22Kingaku52
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku52.Appearance = appearance16
        Me.lblFhyo22Kingaku52.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku52.Location = New System.Drawing.Point(348, 207)
        Me.lblFhyo22Kingaku52.Name = "lblFhyo22Kingaku52"
        Me.lblFhyo22Kingaku52.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku52.TabIndex = 62
        Me.lblFhyo22Kingaku52.Text = "⑤"
        '
        'lblFhyo22Kingaku51
        '
        appearance19.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku51.Appearance = appearance19
        Me.lblFhyo22Kingaku51.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku51.JustifyFull = True
        Me.lblFhyo22Kingaku51.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku51.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku51.Location = New System.Drawing.Point(65, 207)
        Me.lblFhyo22Kingaku51.Name = "lblFhyo22Kingaku51"
        Me.lblFhyo22Kingaku51.Size = New System.Drawing.Size(282, 40)
        Me.lblFhyo22Kingaku51.TabIndex = 53
        Me.lblFhyo22Kingaku51.Text = "課税資産の譲渡等の対価の額（④の金額）"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine2.TabIndex = 921
        Me.JalnorexLine2.TabStop = False
        '
        'lblFhyo22Kingaku62
        '
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku62.Appearance = appearance20
        Me.lblFhyo22Kingaku62.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku62.Location = New System.Drawing.Point(348, 248)
        Me.lblFhyo22Kingaku62.Name = "lblFhyo22Kingaku62"
        Me.lblFhyo22Kingaku62.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku62.TabIndex = 64
        Me.lblFhyo22Kingaku62.Text = "⑥"
        '
        'lblFhyo22Kingaku61
        '
        appearance21.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku61.Appearance = appearance21
        Me.lblFhyo22Kingaku61.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku61.JustifyFull = True
        Me.lblFhyo22Kingaku61.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku61.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku61.Location = New System.Drawing.Point(65, 248)
        Me.lblFhyo22Kingaku61.Name = "lblFhyo22Kingaku61"
        Me.lblFhyo22Kingaku61.Size = New System.Drawing.Size(282, 40)
        Me.lblFhyo22Kingaku61.TabIndex = 54
        Me.lblFhyo22Kingaku61.Text = "非課税売上額"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(64, 247)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(303, 1)
        Me.JalnorexLine57.TabIndex = 920
        Me.JalnorexLine57.TabStop = False
        '
        'lblFhyo22Kingaku72
        '
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku72.Appearance = appearance22
        Me.lblFhyo22Kingaku72.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku72.Location = New System.Drawing.Point(348, 289)
        Me.lblFhyo22Kingaku72.Name = "lblFhyo22Kingaku72"
        Me.lblFhyo22Kingaku72.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku72.TabIndex = 66
        Me.lblFhyo22Kingaku72.Text = "⑦"
        '
        'lblFhyo22Kingaku71
        '
        appearance23.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku71.Appearance = appearance23
        Me.lblFhyo22Kingaku71.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku71.JustifyFull = True
        Me.lblFhyo22Kingaku71.JustifyPaddingLeft = 10
        Me.lblFhyo22Kingaku71.JustifyPaddingRight = 10
        Me.lblFhyo22Kingaku71.Location = New System.Drawing.Point(35, 289)
        Me.lblFhyo22Kingaku71.Name = "lblFhyo22Kingaku71"
        Me.lblFhyo22Kingaku71.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku71.TabIndex = 582
        Me.lblFhyo22Kingaku71.Text = "資産の譲渡等の対価の額（⑤＋⑥）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(64, 288)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(303, 1)
        Me.JalnorexLine3.TabIndex = 919
        Me.JalnorexLine3.TabStop = False
        '
        'lblKazeiUriageRate2
        '
        appearance24.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate2.Appearance = appearance24
        Me.lblKazeiUriageRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate2.JustifyFull = True
        Me.lblKazeiUriageRate2.JustifyPaddingLeft = 1
        Me.lblKazeiUriageRate2.JustifyPaddingRight = 1
        Me.lblKazeiUriageRate2.Location = New System.Drawing.Point(208, 330)
        Me.lblKazeiUriageRate2.Name = "lblKazeiUriageRate2"
        Me.lblKazeiUriageRate2.Size = New System.Drawing.Size(138, 40)
        Me.lblKazeiUriageRate2.TabIndex = 583
        Me.lblKazeiUriageRate2.Text = "（④／⑦）"
        '
        'lblKazeiUriageRate1
        '
        appearance27.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate1.Appearance = appearance27
        Me.lblKazeiUriageRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate1.JustifyFull = True
        Me.lblKazeiUriageRate1.JustifyPaddingLeft = 20
        Me.lblKazeiUriageRate1.JustifyPaddingRight = 10
        Me.lblKazeiUriageRate1.Location = New System.Drawing.Point(2, 330)
        Me.lblKazeiUriageRate1.Name = "lblKazeiUriageRate1"
        Me.lblKazeiUriageRate1.Size = New System.Drawing.Size(206, 40)
        Me.lblKazeiUriageRate1.TabIndex = 581
        Me.lblKazeiUriageRate1.Text = "課税売上割合"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(34, 329)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine55.TabIndex = 917
        Me.JalnorexLine55.TabStop = False
        '
        'lblFhyo22Kingaku82
        '
        appearance28.TextHAlignAsString = "Center"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku82.Appearance = appearance28
        Me.lblFhyo22Kingaku82.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku82.Location = New System.Drawing.Point(348, 371)
        Me.lblFhyo22Kingaku82.Name = "lblFhyo22Kingaku82"
        Me.lblFhyo22Kingaku82.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku82.TabIndex = 75
        Me.lblFhyo22Kingaku82.Text = "⑧"
        '
        'lblFhyo22Kingaku81
        '
        appearance29.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku81.Appearance = appearance29
        Me.lblFhyo22Kingaku81.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku81.JustifyFull = True
        Me.lblFhyo22Kingaku81.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku81.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku81.Location = New System.Drawing.Point(35, 371)
        Me.lblFhyo22Kingaku81.Name = "lblFhyo22Kingaku81"
        Me.lblFhyo22Kingaku81.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku81.TabIndex = 70
        Me.lblFhyo22Kingaku81.Text = "課税仕入れに係る支払対価の額（税込み）"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine12.TabIndex = 916
        Me.JalnorexLine12.TabStop = False
        '
        'lblFhyo22Kingaku92
        '
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku92.Appearance = appearance30
        Me.lblFhyo22Kingaku92.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku92.Location = New System.Drawing.Point(348, 412)
        Me.lblFhyo22Kingaku92.Name = "lblFhyo22Kingaku92"
        Me.lblFhyo22Kingaku92.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku92.TabIndex = 77
        Me.lblFhyo22Kingaku92.Text = "⑨"
        '
        'lblFhyo22Kingaku91
        '
        appearance31.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku91.Appearance = appearance31
        Me.lblFhyo22Kingaku91.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku91.JustifyFull = True
        Me.lblFhyo22Kingaku91.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku91.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku91.Location = New System.Drawing.Point(35, 412)
        Me.lblFhyo22Kingaku91.Name = "lblFhyo22Kingaku91"
        Me.lblFhyo22Kingaku91.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku91.TabIndex = 71
        Me.lblFhyo22Kingaku91.Text = "課税仕入れに係る消費税額"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(34, 411)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine54.TabIndex = 915
        Me.JalnorexLine54.TabStop = False
        '
        'lblFhyo22Kingaku122
        '
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku122.Appearance = appearance32
        Me.lblFhyo22Kingaku122.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku122.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku122.Location = New System.Drawing.Point(348, 535)
        Me.lblFhyo22Kingaku122.Name = "lblFhyo22Kingaku122"
        Me.lblFhyo22Kingaku122.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku122.TabIndex = 79
        Me.lblFhyo22Kingaku122.Text = "⑫"
        '
        'lblFhyo22Kingaku121
        '
        appearance35.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku121.Appearance = appearance35
        Me.lblFhyo22Kingaku121.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku121.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku121.JustifyFull = True
        Me.lblFhyo22Kingaku121.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku121.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku121.Location = New System.Drawing.Point(35, 535)
        Me.lblFhyo22Kingaku121.Name = "lblFhyo22Kingaku121"
        Me.lblFhyo22Kingaku121.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo22Kingaku121.TabIndex = 72
        Me.lblFhyo22Kingaku121.Text = "課税貨物に係る消費税額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(34, 452)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine53.TabIndex = 914
        Me.JalnorexLine53.TabStop = False
        '
        'lblFhyo22Kingaku133
        '
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku133.Appearance = appearance36
        Me.lblFhyo22Kingaku133.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku133.Location = New System.Drawing.Point(348, 576)
        Me.lblFhyo22Kingaku133.Name = "lblFhyo22Kingaku133"
        Me.lblFhyo22Kingaku133.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku133.TabIndex = 81
        Me.lblFhyo22Kingaku133.Text = "⑬"
        '
        'lblFhyo22Kingaku131
        '
        appearance37.TextVAlignAsString = "Bottom"
        Me.lblFhyo22Kingaku131.Appearance = appearance37
        Me.lblFhyo22Kingaku131.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku131.JustifyFull = True
        Me.lblFhyo22Kingaku131.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku131.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku131.Location = New System.Drawing.Point(35, 576)
        Me.lblFhyo22Kingaku131.Name = "lblFhyo22Kingaku131"
        Me.lblFhyo22Kingaku131.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo22Kingaku131.TabIndex = 591
        Me.lblFhyo22Kingaku131.Text = "納税義務の免除を受けない（受ける）こととなった"
        '
        'lblFhyo22Kingaku132
        '
        appearance38.TextVAlignAsString = "Top"
        Me.lblFhyo22Kingaku132.Appearance = appearance38
        Me.lblFhyo22Kingaku132.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku132.JustifyFull = True
        Me.lblFhyo22Kingaku132.JustifyPaddingLeft = 1
        Me.lblFhyo22Kingaku132.JustifyPaddingRight = 1
        Me.lblFhyo22Kingaku132.Location = New System.Drawing.Point(35, 596)
        Me.lblFhyo22Kingaku132.Name = "lblFhyo22Kingaku132"
        Me.lblFhyo22Kingaku132.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo22Kingaku132.TabIndex = 592
        Me.lblFhyo22Kingaku132.Text = "場合における消費税額の調整（加算又は減算）額"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(34, 493)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine38.TabIndex = 913
        Me.JalnorexLine38.TabStop = False
        '
        'lblFhyo22Kingaku142
        '
        appearance39.TextHAlignAsString = "Center"
        appearance39.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku142.Appearance = appearance39
        Me.lblFhyo22Kingaku142.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku142.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku142.Location = New System.Drawing.Point(348, 617)
        Me.lblFhyo22Kingaku142.Name = "lblFhyo22Kingaku142"
        Me.lblFhyo22Kingaku142.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo22Kingaku142.TabIndex = 83
        Me.lblFhyo22Kingaku142.Text = "⑭"
        '
        'lblFhyo22Kingaku141
        '
        appearance40.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku141.Appearance = appearance40
        Me.lblFhyo22Kingaku141.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo22Kingaku141.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo22Kingaku141.JustifyFull = True
        Me.lblFhyo22Kingaku141.JustifyPaddingLeft = 10
        Me.lblFhyo22Kingaku141.JustifyPaddingRight = 10
        Me.lblFhyo22Kingaku141.Location = New System.Drawing.Point(2, 617)
        Me.lblFhyo22Kingaku141.Name = "lblFhyo22Kingaku141"
        Me.lblFhyo22Kingaku141.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo22Kingaku141.TabIndex = 580
        Me.lblFhyo22Kingaku141.Text = "課税仕入れ等の税額の合計額（⑨＋⑪＋⑫±⑬）"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(34, 534)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine19.TabIndex = 912
        Me.JalnorexLine19.TabStop = False
        '
        'lblFhyo22Kingaku154
        '
        appearance41.TextHAlignAsString = "Center"
        appearance41.TextVAlignAsString = "Middle"
        Me.lblFhyo22Kingaku154.Appearance = appearance41
        Me.lblFhyo22Kingaku154.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub

#End Region

End Class
