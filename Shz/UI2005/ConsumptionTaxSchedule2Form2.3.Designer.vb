Partial Public Class frmShzVR051Fuhyo21
    Inherits frmShz8PerTreePageBase

    '''<summary>
    ''' InitializeComponent() メソッドのデザイナー サポートに必要です。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        'コントロール appearance
        Dim lblFhyo2_1Kingaku1No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku1_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKomoku_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku2No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku2_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku3No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku3x2_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku3x1_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku4_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku4No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku5No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku5_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku6No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku6_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku7No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku7_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKazeiUriageRate2_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKazeiUriageRate1_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku9No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku9_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku10No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku10_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku13No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku15_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku14No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku16x1_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku16x2_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku15No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku17x1_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku16No_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku18x2_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFhyo2_1Kingaku18x1_appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo2_1Kingaku1No
        '
        lblFhyo2_1Kingaku1No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku1No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku1No.Appearance = lblFhyo2_1Kingaku1No_appearance
        Me.lblFhyo2_1Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku1No.Location = New System.Drawing.Point(348, 43)
        Me.lblFhyo2_1Kingaku1No.Name = "lblFhyo2_1Kingaku1No"
        Me.lblFhyo2_1Kingaku1No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku1No.TabIndex = 46
        Me.lblFhyo2_1Kingaku1No.Text = "①"
        '
        'lblFhyo2_1Kingaku1
        '
        lblFhyo2_1Kingaku1_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku1.Appearance = lblFhyo2_1Kingaku1_appearance
        Me.lblFhyo2_1Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku1.JustifyFull = True
        Me.lblFhyo2_1Kingaku1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku1.Location = New System.Drawing.Point(35, 42)
        Me.lblFhyo2_1Kingaku1.Name = "lblFhyo2_1Kingaku1"
        Me.lblFhyo2_1Kingaku1.Size = New System.Drawing.Size(312, 41)
        Me.lblFhyo2_1Kingaku1.TabIndex = 49
        Me.lblFhyo2_1Kingaku1.Text = "課税売上額（税抜き）"
        '
        'lblKomoku
        '
        lblKomoku_appearance.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = lblKomoku_appearance
        Me.lblKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku.JustifyFull = True
        Me.lblKomoku.JustifyPaddingLeft = 120
        Me.lblKomoku.JustifyPaddingRight = 120
        Me.lblKomoku.Location = New System.Drawing.Point(2, 2)
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Size = New System.Drawing.Size(365, 38)
        Me.lblKomoku.TabIndex = 629
        Me.lblKomoku.Text = "項目"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 40)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine63.TabIndex = 928
        Me.JalnorexLine63.TabStop = False
        '
        'lblFhyo2_1Kingaku2No
        '
        lblFhyo2_1Kingaku2No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku2No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku2No.Appearance = lblFhyo2_1Kingaku2No_appearance
        Me.lblFhyo2_1Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku2No.Location = New System.Drawing.Point(348, 84)
        Me.lblFhyo2_1Kingaku2No.Name = "lblFhyo2_1Kingaku2No"
        Me.lblFhyo2_1Kingaku2No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku2No.TabIndex = 58
        Me.lblFhyo2_1Kingaku2No.Text = "②"
        '
        'lblFhyo2_1Kingaku2
        '
        lblFhyo2_1Kingaku2_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku2.Appearance = lblFhyo2_1Kingaku2_appearance
        Me.lblFhyo2_1Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku2.JustifyFull = True
        Me.lblFhyo2_1Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku2.Location = New System.Drawing.Point(35, 84)
        Me.lblFhyo2_1Kingaku2.Name = "lblFhyo2_1Kingaku2"
        Me.lblFhyo2_1Kingaku2.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku2.TabIndex = 50
        Me.lblFhyo2_1Kingaku2.Text = "免税売上額"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(34, 83)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine62.TabIndex = 927
        Me.JalnorexLine62.TabStop = False
        '
        'lblFhyo2_1Kingaku3No
        '
        lblFhyo2_1Kingaku3No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku3No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku3No.Appearance = lblFhyo2_1Kingaku3No_appearance
        Me.lblFhyo2_1Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku3No.Location = New System.Drawing.Point(348, 125)
        Me.lblFhyo2_1Kingaku3No.Name = "lblFhyo2_1Kingaku3No"
        Me.lblFhyo2_1Kingaku3No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku3No.TabIndex = 59
        Me.lblFhyo2_1Kingaku3No.Text = "③"
        '
        'lblFhyo2_1Kingaku3x2
        '
        lblFhyo2_1Kingaku3x2_appearance.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku3x2.Appearance = lblFhyo2_1Kingaku3x2_appearance
        Me.lblFhyo2_1Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku3x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku3x2.Location = New System.Drawing.Point(35, 145)
        Me.lblFhyo2_1Kingaku3x2.Name = "lblFhyo2_1Kingaku3x2"
        Me.lblFhyo2_1Kingaku3x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku3x2.TabIndex = 631
        Me.lblFhyo2_1Kingaku3x2.Text = "海外支店等へ移送した資産の価額"
        '
        'lblFhyo2_1Kingaku3x1
        '
        lblFhyo2_1Kingaku3x1_appearance.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku3x1.Appearance = lblFhyo2_1Kingaku3x1_appearance
        Me.lblFhyo2_1Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku3x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku3x1.Location = New System.Drawing.Point(35, 125)
        Me.lblFhyo2_1Kingaku3x1.Name = "lblFhyo2_1Kingaku3x1"
        Me.lblFhyo2_1Kingaku3x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku3x1.TabIndex = 51
        Me.lblFhyo2_1Kingaku3x1.Text = "非課税資産の輸出等の金額、"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(34, 124)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine1.TabIndex = 926
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo2_1Kingaku4
        '
        lblFhyo2_1Kingaku4_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku4.Appearance = lblFhyo2_1Kingaku4_appearance
        Me.lblFhyo2_1Kingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku4.JustifyFull = True
        Me.lblFhyo2_1Kingaku4.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku4.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku4.Location = New System.Drawing.Point(2, 166)
        Me.lblFhyo2_1Kingaku4.Name = "lblFhyo2_1Kingaku4"
        Me.lblFhyo2_1Kingaku4.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo2_1Kingaku4.TabIndex = 584
        Me.lblFhyo2_1Kingaku4.Text = "課税資産の譲渡等の対価の額（①＋②＋③）"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(34, 165)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine61.TabIndex = 925
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(34, 370)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 329)
        Me.JalnorexLine58.TabIndex = 922
        Me.JalnorexLine58.TabStop = False
        '
        'lblFhyo2_1Kingaku4No
        '
        lblFhyo2_1Kingaku4No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku4No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku4No.Appearance = lblFhyo2_1Kingaku4No_appearance
        Me.lblFhyo2_1Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku4No.Location = New System.Drawing.Point(348, 166)
        Me.lblFhyo2_1Kingaku4No.Name = "lblFhyo2_1Kingaku4No"
        Me.lblFhyo2_1Kingaku4No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku4No.TabIndex = 60
        Me.lblFhyo2_1Kingaku4No.Text = "④"
        '
        'lblFhyo2_1Kingaku5No
        '
        lblFhyo2_1Kingaku5No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku5No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku5No.Appearance = lblFhyo2_1Kingaku5No_appearance
        Me.lblFhyo2_1Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku5No.Location = New System.Drawing.Point(348, 207)
        Me.lblFhyo2_1Kingaku5No.Name = "lblFhyo2_1Kingaku5No"
        Me.lblFhyo2_1Kingaku5No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku5No.TabIndex = 62
        Me.lblFhyo2_1Kingaku5No.Text = "⑤"
        '
        'lblFhyo2_1Kingaku5
        '
        lblFhyo2_1Kingaku5_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku5.Appearance = lblFhyo2_1Kingaku5_appearance
        Me.lblFhyo2_1Kingaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku5.JustifyFull = True
        Me.lblFhyo2_1Kingaku5.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku5.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku5.Location = New System.Drawing.Point(35, 207)
        Me.lblFhyo2_1Kingaku5.Name = "lblFhyo2_1Kingaku5"
        Me.lblFhyo2_1Kingaku5.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku5.TabIndex = 53
        Me.lblFhyo2_1Kingaku5.Text = "課税資産の譲渡等の対価の額（④の金額）"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 206)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine2.TabIndex = 921
        Me.JalnorexLine2.TabStop = False
        '
        'lblFhyo2_1Kingaku6No
        '
        lblFhyo2_1Kingaku6No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku6No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku6No.Appearance = lblFhyo2_1Kingaku6No_appearance
        Me.lblFhyo2_1Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku6No.Location = New System.Drawing.Point(348, 248)
        Me.lblFhyo2_1Kingaku6No.Name = "lblFhyo2_1Kingaku6No"
        Me.lblFhyo2_1Kingaku6No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku6No.TabIndex = 64
        Me.lblFhyo2_1Kingaku6No.Text = "⑥"
        '
        'lblFhyo2_1Kingaku6
        '
        lblFhyo2_1Kingaku6_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku6.Appearance = lblFhyo2_1Kingaku6_appearance
        Me.lblFhyo2_1Kingaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku6.JustifyFull = True
        Me.lblFhyo2_1Kingaku6.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku6.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku6.Location = New System.Drawing.Point(35, 248)
        Me.lblFhyo2_1Kingaku6.Name = "lblFhyo2_1Kingaku6"
        Me.lblFhyo2_1Kingaku6.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku6.TabIndex = 54
        Me.lblFhyo2_1Kingaku6.Text = "非課税売上額"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(34, 247)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine57.TabIndex = 920
        Me.JalnorexLine57.TabStop = False
        '
        'lblFhyo2_1Kingaku7No
        '
        lblFhyo2_1Kingaku7No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku7No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku7No.Appearance = lblFhyo2_1Kingaku7No_appearance
        Me.lblFhyo2_1Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku7No.Location = New System.Drawing.Point(348, 289)
        Me.lblFhyo2_1Kingaku7No.Name = "lblFhyo2_1Kingaku7No"
        Me.lblFhyo2_1Kingaku7No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku7No.TabIndex = 66
        Me.lblFhyo2_1Kingaku7No.Text = "⑦"
        '
        'lblFhyo2_1Kingaku7
        '
        lblFhyo2_1Kingaku7_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku7.Appearance = lblFhyo2_1Kingaku7_appearance
        Me.lblFhyo2_1Kingaku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku7.JustifyFull = True
        Me.lblFhyo2_1Kingaku7.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku7.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku7.Location = New System.Drawing.Point(2, 289)
        Me.lblFhyo2_1Kingaku7.Name = "lblFhyo2_1Kingaku7"
        Me.lblFhyo2_1Kingaku7.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo2_1Kingaku7.TabIndex = 582
        Me.lblFhyo2_1Kingaku7.Text = "資産の譲渡等の対価の額（⑤＋⑥）"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(34, 288)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine3.TabIndex = 919
        Me.JalnorexLine3.TabStop = False
        '
        'lblKazeiUriageRate2
        '
        lblKazeiUriageRate2_appearance.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate2.Appearance = lblKazeiUriageRate2_appearance
        Me.lblKazeiUriageRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate2.JustifyFull = True
        Me.lblKazeiUriageRate2.JustifyPaddingLeft = 1
        Me.lblKazeiUriageRate2.JustifyPaddingRight = 10
        Me.lblKazeiUriageRate2.Location = New System.Drawing.Point(208, 330)
        Me.lblKazeiUriageRate2.Name = "lblKazeiUriageRate2"
        Me.lblKazeiUriageRate2.Size = New System.Drawing.Size(138, 40)
        Me.lblKazeiUriageRate2.TabIndex = 583
        Me.lblKazeiUriageRate2.Text = "（④／⑦）"
        '
        'lblKazeiUriageRate1
        '
        lblKazeiUriageRate1_appearance.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate1.Appearance = lblKazeiUriageRate1_appearance
        Me.lblKazeiUriageRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate1.JustifyFull = True
        Me.lblKazeiUriageRate1.JustifyPaddingLeft = 10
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
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine55.TabIndex = 917
        Me.JalnorexLine55.TabStop = False
        '
        'lblFhyo2_1Kingaku9No
        '
        lblFhyo2_1Kingaku9No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku9No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku9No.Appearance = lblFhyo2_1Kingaku9No_appearance
        Me.lblFhyo2_1Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku9No.Location = New System.Drawing.Point(348, 371)
        Me.lblFhyo2_1Kingaku9No.Name = "lblFhyo2_1Kingaku9No"
        Me.lblFhyo2_1Kingaku9No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku9No.TabIndex = 75
        Me.lblFhyo2_1Kingaku9No.Text = "⑨"
        '
        'lblFhyo2_1Kingaku9
        '
        lblFhyo2_1Kingaku9_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku9.Appearance = lblFhyo2_1Kingaku9_appearance
        Me.lblFhyo2_1Kingaku9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku9.JustifyFull = True
        Me.lblFhyo2_1Kingaku9.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku9.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku9.Location = New System.Drawing.Point(35, 371)
        Me.lblFhyo2_1Kingaku9.Name = "lblFhyo2_1Kingaku9"
        Me.lblFhyo2_1Kingaku9.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku9.TabIndex = 70
        Me.lblFhyo2_1Kingaku9.Text = "課税仕入れに係る支払対価の額（税込み）"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine12.TabIndex = 916
        Me.JalnorexLine12.TabStop = False
        '
        'lblFhyo2_1Kingaku10No
        '
        lblFhyo2_1Kingaku10No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku10No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku10No.Appearance = lblFhyo2_1Kingaku10No_appearance
        Me.lblFhyo2_1Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku10No.Location = New System.Drawing.Point(348, 412)
        Me.lblFhyo2_1Kingaku10No.Name = "lblFhyo2_1Kingaku10No"
        Me.lblFhyo2_1Kingaku10No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku10No.TabIndex = 77
        Me.lblFhyo2_1Kingaku10No.Text = "⑩"
        '
        'lblFhyo2_1Kingaku10
        '
        lblFhyo2_1Kingaku10_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku10.Appearance = lblFhyo2_1Kingaku10_appearance
        Me.lblFhyo2_1Kingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku10.JustifyFull = True
        Me.lblFhyo2_1Kingaku10.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku10.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku10.Location = New System.Drawing.Point(35, 412)
        Me.lblFhyo2_1Kingaku10.Name = "lblFhyo2_1Kingaku10"
        Me.lblFhyo2_1Kingaku10.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku10.TabIndex = 71
        Me.lblFhyo2_1Kingaku10.Text = "課税仕入れに係る消費税額"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(34, 411)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine54.TabIndex = 915
        Me.JalnorexLine54.TabStop = False
        '
        'lblFhyo2_1Kingaku13No
        '
        lblFhyo2_1Kingaku13No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku13No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku13No.Appearance = lblFhyo2_1Kingaku13No_appearance
        Me.lblFhyo2_1Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku13No.Location = New System.Drawing.Point(348, 535)
        Me.lblFhyo2_1Kingaku13No.Name = "lblFhyo2_1Kingaku13No"
        Me.lblFhyo2_1Kingaku13No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku13No.TabIndex = 79
        Me.lblFhyo2_1Kingaku13No.Text = "⑬"
        '
        'lblFhyo2_1Kingaku15
        '
        lblFhyo2_1Kingaku15_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku15.Appearance = lblFhyo2_1Kingaku15_appearance
        Me.lblFhyo2_1Kingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku15.JustifyFull = True
        Me.lblFhyo2_1Kingaku15.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku15.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku15.Location = New System.Drawing.Point(35, 617)
        Me.lblFhyo2_1Kingaku15.Name = "lblFhyo2_1Kingaku15"
        Me.lblFhyo2_1Kingaku15.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku15.TabIndex = 72
        Me.lblFhyo2_1Kingaku15.Text = "課税貨物に係る消費税額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(34, 452)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine53.TabIndex = 914
        Me.JalnorexLine53.TabStop = False
        '
        'lblFhyo2_1Kingaku14No
        '
        lblFhyo2_1Kingaku14No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku14No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku14No.Appearance = lblFhyo2_1Kingaku14No_appearance
        Me.lblFhyo2_1Kingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku14No.Location = New System.Drawing.Point(348, 576)
        Me.lblFhyo2_1Kingaku14No.Name = "lblFhyo2_1Kingaku14No"
        Me.lblFhyo2_1Kingaku14No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku14No.TabIndex = 81
        Me.lblFhyo2_1Kingaku14No.Text = "⑭"
        '
        'lblFhyo2_1Kingaku16x1
        '
        lblFhyo2_1Kingaku16x1_appearance.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku16x1.Appearance = lblFhyo2_1Kingaku16x1_appearance
        Me.lblFhyo2_1Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku16x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku16x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku16x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku16x1.Location = New System.Drawing.Point(35, 658)
        Me.lblFhyo2_1Kingaku16x1.Name = "lblFhyo2_1Kingaku16x1"
        Me.lblFhyo2_1Kingaku16x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku16x1.TabIndex = 591
        Me.lblFhyo2_1Kingaku16x1.Text = "納税義務の免除を受けない（受ける）こととなった"
        '
        'lblFhyo2_1Kingaku16x2
        '
        lblFhyo2_1Kingaku16x2_appearance.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku16x2.Appearance = lblFhyo2_1Kingaku16x2_appearance
        Me.lblFhyo2_1Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku16x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku16x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku16x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku16x2.Location = New System.Drawing.Point(35, 678)
        Me.lblFhyo2_1Kingaku16x2.Name = "lblFhyo2_1Kingaku16x2"
        Me.lblFhyo2_1Kingaku16x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku16x2.TabIndex = 592
        Me.lblFhyo2_1Kingaku16x2.Text = "場合における消費税額の調整（加算又は減算）額"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(34, 493)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine38.TabIndex = 913
        Me.JalnorexLine38.TabStop = False
        '
        'lblFhyo2_1Kingaku15No
        '
        lblFhyo2_1Kingaku15No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku15No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku15No.Appearance = lblFhyo2_1Kingaku15No_appearance
        Me.lblFhyo2_1Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku15No.Location = New System.Drawing.Point(348, 617)
        Me.lblFhyo2_1Kingaku15No.Name = "lblFhyo2_1Kingaku15No"
        Me.lblFhyo2_1Kingaku15No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku15No.TabIndex = 83
        Me.lblFhyo2_1Kingaku15No.Text = "⑮"
        '
        'lblFhyo2_1Kingaku17x1
        '
        lblFhyo2_1Kingaku17x1_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku17x1.Appearance = lblFhyo2_1Kingaku17x1_appearance
        Me.lblFhyo2_1Kingaku17x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku17x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku17x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku17x1.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku17x1.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku17x1.Location = New System.Drawing.Point(2, 699)
        Me.lblFhyo2_1Kingaku17x1.Name = "lblFhyo2_1Kingaku17x1"
        Me.lblFhyo2_1Kingaku17x1.Size = New System.Drawing.Size(345, 20)
        Me.lblFhyo2_1Kingaku17x1.TabIndex = 580
        Me.lblFhyo2_1Kingaku17x1.Text = "課税仕入れ等の税額の合計額"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(34, 534)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine19.TabIndex = 912
        Me.JalnorexLine19.TabStop = False
        '
        'lblFhyo2_1Kingaku16No
        '
        lblFhyo2_1Kingaku16No_appearance.TextHAlignAsString = "Center"
        lblFhyo2_1Kingaku16No_appearance.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku16No.Appearance = lblFhyo2_1Kingaku16No_appearance
        Me.lblFhyo2_1Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku16No.Location = New System.Drawing.Point(348, 658)
        Me.lblFhyo2_1Kingaku16No.Name = "lblFhyo2_1Kingaku16No"
        Me.lblFhyo2_1Kingaku16No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku16No.TabIndex = 86
        Me.lblFhyo2_1Kingaku16No.Text = "⑯"
        '
        'lblFhyo2_1Kingaku18x2
        '
        lblFhyo2_1Kingaku18x2_appearance.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku18x2.Appearance = lblFhyo2_1Kingaku18x2_appearance
        Me.lblFhyo2_1Kingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku18x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku18x2.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku18x2.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku18x2.Location = New System.Drawing.Point(2, 760)
        Me.lblFhyo2_1Kingaku18x2.Name = "lblFhyo2_1Kingaku18x2"
        Me.lblFhyo2_1Kingaku18x2.Size = New System.Drawing.Size(259, 20)
        Me.lblFhyo2_1Kingaku18x2.TabIndex = 606
        Me.lblFhyo2_1Kingaku18x2.Text = "課税売上割合が９５％以上の場合"
        '
        'lblFhyo2_1Kingaku18x1
        '
        lblFhyo2_1Kingaku18x1_appearance.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku18x1.Appearance = lblFhyo2_1Kingaku18x1_appearance
        Me.lblFhyo2_1Kingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku18x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku18x1.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku18x1.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku18x1.Location = New System.Drawing.Point(2, 740)
        Me.lblFhyo2_1Kingaku18x1.Name = "lblFhyo2_1Kingaku18x1"
        Me.lblFhyo2_1Kingaku18x1.Size = New System.Drawing.Size(259, 20)
        Me.lblFhyo2_1Kingaku18x1.TabIndex = 605
        Me.lblFhyo2_1Kingaku18x1.Text = "課税売上割合が９５％未満の場合"

    End Sub

End Class
