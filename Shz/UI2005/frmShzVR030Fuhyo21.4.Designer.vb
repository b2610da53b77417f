Partial Class frmShzVR030Fuhyo21
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblFhyo2_1Kingaku3x2
        '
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
        Appearance166.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku3x1.Appearance = Appearance166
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
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(34, 124)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine1.TabIndex = 926
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo2_1Kingaku4
        '
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku4.Appearance = Appearance167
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
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(34, 165)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine61.TabIndex = 925
        Me.JalnorexLine61.TabStop = False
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
        'lblFhyo2_1Kingaku4No
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku4No.Appearance = Appearance168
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
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku5No.Appearance = Appearance169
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
        Appearance170.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku5.Appearance = Appearance170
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
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 206)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine2.TabIndex = 921
        Me.JalnorexLine2.TabStop = False
        '
        'lblFhyo2_1Kingaku6No
        '
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku6No.Appearance = Appearance171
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
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku6.Appearance = Appearance172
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
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(34, 247)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine57.TabIndex = 920
        Me.JalnorexLine57.TabStop = False
        '
        'lblFhyo2_1Kingaku7No
        '
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku7No.Appearance = Appearance173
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
        Appearance174.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku7.Appearance = Appearance174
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
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(34, 288)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine3.TabIndex = 919
        Me.JalnorexLine3.TabStop = False
        '
        'lblKazeiUriageRate2
        '
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate2.Appearance = Appearance175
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
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRate1.Appearance = Appearance176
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
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine55.TabIndex = 917
        Me.JalnorexLine55.TabStop = False
        '
        'lblFhyo2_1Kingaku9No
        '
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku9No.Appearance = Appearance177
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
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku9.Appearance = Appearance178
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
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 370)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine12.TabIndex = 916
        Me.JalnorexLine12.TabStop = False
        '
        'lblFhyo2_1Kingaku10No
        '
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku10No.Appearance = Appearance179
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
        Appearance180.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku10.Appearance = Appearance180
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
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(34, 411)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine54.TabIndex = 915
        Me.JalnorexLine54.TabStop = False
        '
        'lblFhyo2_1Kingaku13No
        '
        Appearance181.TextHAlignAsString = "Center"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku13No.Appearance = Appearance181
        Me.lblFhyo2_1Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku13No.Location = New System.Drawing.Point(348, 535)
        Me.lblFhyo2_1Kingaku13No.Name = "lblFhyo2_1Kingaku13No"
        Me.lblFhyo2_1Kingaku13No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku13No.TabIndex = 79
        Me.lblFhyo2_1Kingaku13No.Text = "⑬"
        '
        'lblFhyo2_1Kingaku13
        '
        Appearance182.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku13.Appearance = Appearance182
        Me.lblFhyo2_1Kingaku13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku13.JustifyFull = True
        Me.lblFhyo2_1Kingaku13.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku13.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku13.Location = New System.Drawing.Point(35, 535)
        Me.lblFhyo2_1Kingaku13.Name = "lblFhyo2_1Kingaku13"
        Me.lblFhyo2_1Kingaku13.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku13.TabIndex = 72
        Me.lblFhyo2_1Kingaku13.Text = "課税貨物に係る消費税額"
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
        'lblFhyo2_1Kingaku14No
        '
        Appearance183.TextHAlignAsString = "Center"
        Appearance183.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku14No.Appearance = Appearance183
        Me.lblFhyo2_1Kingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku14No.Location = New System.Drawing.Point(348, 576)
        Me.lblFhyo2_1Kingaku14No.Name = "lblFhyo2_1Kingaku14No"
        Me.lblFhyo2_1Kingaku14No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku14No.TabIndex = 81
        Me.lblFhyo2_1Kingaku14No.Text = "⑭"
        '
        'lblFhyo2_1Kingaku14x1
        '
        Appearance184.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku14x1.Appearance = Appearance184
        Me.lblFhyo2_1Kingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku14x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku14x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku14x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku14x1.Location = New System.Drawing.Point(35, 576)
        Me.lblFhyo2_1Kingaku14x1.Name = "lblFhyo2_1Kingaku14x1"
        Me.lblFhyo2_1Kingaku14x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku14x1.TabIndex = 591
        Me.lblFhyo2_1Kingaku14x1.Text = "納税義務の免除を受けない（受ける）こととなった"
        '
        'lblFhyo2_1Kingaku14x2
        '
        Appearance185.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku14x2.Appearance = Appearance185
        Me.lblFhyo2_1Kingaku14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku14x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku14x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku14x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku14x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku14x2.Location = New System.Drawing.Point(35, 596)
        Me.lblFhyo2_1Kingaku14x2.Name = "lblFhyo2_1Kingaku14x2"
        Me.lblFhyo2_1Kingaku14x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku14x2.TabIndex = 592
        Me.lblFhyo2_1Kingaku14x2.Text = "場合における消費税額の調整（加算又は減算）額"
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
        'lblFhyo2_1Kingaku15No
        '
        Appearance186.TextHAlignAsString = "Center"
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku15No.Appearance = Appearance186
        Me.lblFhyo2_1Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku15No.Location = New System.Drawing.Point(348, 617)
        Me.lblFhyo2_1Kingaku15No.Name = "lblFhyo2_1Kingaku15No"
        Me.lblFhyo2_1Kingaku15No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku15No.TabIndex = 83
        Me.lblFhyo2_1Kingaku15No.Text = "⑮"
        '
        'lblFhyo2_1Kingaku15
        '
        Appearance187.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku15.Appearance = Appearance187
        Me.lblFhyo2_1Kingaku15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku15.JustifyFull = True
        Me.lblFhyo2_1Kingaku15.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku15.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku15.Location = New System.Drawing.Point(2, 617)
        Me.lblFhyo2_1Kingaku15.Name = "lblFhyo2_1Kingaku15"
        Me.lblFhyo2_1Kingaku15.Size = New System.Drawing.Size(345, 40)
        Me.lblFhyo2_1Kingaku15.TabIndex = 580
        Me.lblFhyo2_1Kingaku15.Text = "課税仕入れ等の税額の合計額（⑩＋⑫＋⑬±⑭）"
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
        'lblFhyo2_1Kingaku16No
        '
        Appearance188.TextHAlignAsString = "Center"
        Appearance188.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku16No.Appearance = Appearance188
        Me.lblFhyo2_1Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku16No.Location = New System.Drawing.Point(348, 658)
        Me.lblFhyo2_1Kingaku16No.Name = "lblFhyo2_1Kingaku16No"
        Me.lblFhyo2_1Kingaku16No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku16No.TabIndex = 86
        Me.lblFhyo2_1Kingaku16No.Text = "⑯"
        '
        'lblFhyo2_1Kingaku16x2
        '
        Appearance189.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku16x2.Appearance = Appearance189
        Me.lblFhyo2_1Kingaku16x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku16x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku16x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku16x2.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku16x2.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku16x2.Location = New System.Drawing.Point(2, 678)
        Me.lblFhyo2_1Kingaku16x2.Name = "lblFhyo2_1Kingaku16x2"
        Me.lblFhyo2_1Kingaku16x2.Size = New System.Drawing.Size(259, 20)
        Me.lblFhyo2_1Kingaku16x2.TabIndex = 606
        Me.lblFhyo2_1Kingaku16x2.Text = "課税売上割合が９５％以上の場合"
        '
        'lblFhyo2_1Kingaku16x1
        '
        Appearance190.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku16x1.Appearance = Appearance190
        Me.lblFhyo2_1Kingaku16x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku16x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku16x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku16x1.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku16x1.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku16x1.Location = New System.Drawing.Point(2, 658)
        Me.lblFhyo2_1Kingaku16x1.Name = "lblFhyo2_1Kingaku16x1"
        Me.lblFhyo2_1Kingaku16x1.Size = New System.Drawing.Size(259, 20)
        Me.lblFhyo2_1Kingaku16x1.TabIndex = 605
        Me.lblFhyo2_1Kingaku16x1.Text = "課税売上高が５億円以下、かつ、"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(34, 575)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine47.TabIndex = 911
        Me.JalnorexLine47.TabStop = False
        '
        'lblFhyo2_1Kingaku17
        '
        Appearance191.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku17.Appearance = Appearance191
        Me.lblFhyo2_1Kingaku17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku17.JustifyFull = True
        Me.lblFhyo2_1Kingaku17.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku17.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku17.Location = New System.Drawing.Point(99, 699)
        Me.lblFhyo2_1Kingaku17.Name = "lblFhyo2_1Kingaku17"
        Me.lblFhyo2_1Kingaku17.Size = New System.Drawing.Size(248, 40)
        Me.lblFhyo2_1Kingaku17.TabIndex = 910
        Me.lblFhyo2_1Kingaku17.Text = "⑮のうち、課税売上げにのみ要するもの"
        '
        'lblKobetsuTaiou
        '
        Me.lblKobetsuTaiou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobetsuTaiou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobetsuTaiou.IsVertical = True
        Me.lblKobetsuTaiou.Location = New System.Drawing.Point(73, 699)
        Me.lblKobetsuTaiou.Name = "lblKobetsuTaiou"
        Me.lblKobetsuTaiou.Size = New System.Drawing.Size(18, 122)
        Me.lblKobetsuTaiou.TabIndex = 909
        Me.lblKobetsuTaiou.TabStop = False
        Me.lblKobetsuTaiou.Text = "個別対応方式"
        Me.lblKobetsuTaiou.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(34, 616)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine52.TabIndex = 908
        Me.JalnorexLine52.TabStop = False
        '
        'lblFhyo2_1Kingaku17No
        '
        Appearance192.TextHAlignAsString = "Center"
        Appearance192.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku17No.Appearance = Appearance192
        Me.lblFhyo2_1Kingaku17No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku17No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku17No.Location = New System.Drawing.Point(348, 699)
        Me.lblFhyo2_1Kingaku17No.Name = "lblFhyo2_1Kingaku17No"
        Me.lblFhyo2_1Kingaku17No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku17No.TabIndex = 92
        Me.lblFhyo2_1Kingaku17No.Text = "⑰"
        '
        'lblFhyo2_1Kingaku18No
        '
        Appearance193.TextHAlignAsString = "Center"
        Appearance193.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku18No.Appearance = Appearance193
        Me.lblFhyo2_1Kingaku18No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku18No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku18No.Location = New System.Drawing.Point(348, 740)
        Me.lblFhyo2_1Kingaku18No.Name = "lblFhyo2_1Kingaku18No"
        Me.lblFhyo2_1Kingaku18No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku18No.TabIndex = 94
        Me.lblFhyo2_1Kingaku18No.Text = "⑱"
        '
        'lblFhyo2_1Kingaku18x2
        '
        Appearance194.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku18x2.Appearance = Appearance194
        Me.lblFhyo2_1Kingaku18x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku18x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku18x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku18x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku18x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku18x2.Location = New System.Drawing.Point(99, 760)
        Me.lblFhyo2_1Kingaku18x2.Name = "lblFhyo2_1Kingaku18x2"
        Me.lblFhyo2_1Kingaku18x2.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_1Kingaku18x2.TabIndex = 621
        Me.lblFhyo2_1Kingaku18x2.Text = "共通して要するもの"
        '
        'lblFhyo2_1Kingaku18x1
        '
        Appearance195.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku18x1.Appearance = Appearance195
        Me.lblFhyo2_1Kingaku18x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku18x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku18x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku18x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku18x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku18x1.Location = New System.Drawing.Point(99, 740)
        Me.lblFhyo2_1Kingaku18x1.Name = "lblFhyo2_1Kingaku18x1"
        Me.lblFhyo2_1Kingaku18x1.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_1Kingaku18x1.TabIndex = 620
        Me.lblFhyo2_1Kingaku18x1.Text = "⑮のうち、課税売上げと非課税売上げに"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
    End Sub

End Class
