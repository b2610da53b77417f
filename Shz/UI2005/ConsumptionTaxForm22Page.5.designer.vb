Partial Class frmShzVR051Fuhyo22
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance233 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance234 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance236 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance237 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1192)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine60.TabIndex = 924
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(34, 40)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 126)
        Me.JalnorexLine65.TabIndex = 930
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(64, 781)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine44.TabIndex = 904
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(34, 945)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine37.TabIndex = 900
        Me.JalnorexLine37.TabStop = False
        '
        'lblFhyo2_2Kingaku14
        '
        Appearance218.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku14.Appearance = Appearance218
        Me.lblFhyo2_2Kingaku14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku14.JustifyFull = True
        Me.lblFhyo2_2Kingaku14.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku14.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku14.Location = New System.Drawing.Point(35, 576)
        Me.lblFhyo2_2Kingaku14.Name = "lblFhyo2_2Kingaku14"
        Me.lblFhyo2_2Kingaku14.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_2Kingaku14.TabIndex = 943
        Me.lblFhyo2_2Kingaku14.Text = "特定課税仕入れに係る消費税額"
        '
        'lblFhyo2_2Kingaku10
        '
        Appearance219.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku10.Appearance = Appearance219
        Me.lblFhyo2_2Kingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku10.JustifyFull = True
        Me.lblFhyo2_2Kingaku10.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku10.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku10.Location = New System.Drawing.Point(35, 412)
        Me.lblFhyo2_2Kingaku10.Name = "lblFhyo2_2Kingaku10"
        Me.lblFhyo2_2Kingaku10.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_2Kingaku10.TabIndex = 71
        Me.lblFhyo2_2Kingaku10.Text = "課税仕入れに係る消費税額"
        '
        'lblFhyo2_2Kingaku27No2
        '
        Me.lblFhyo2_2Kingaku27No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku27No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku27No2.IsEllipse = True
        Me.lblFhyo2_2Kingaku27No2.Location = New System.Drawing.Point(351, 1123)
        Me.lblFhyo2_2Kingaku27No2.Name = "lblFhyo2_2Kingaku27No2"
        Me.lblFhyo2_2Kingaku27No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku27No2.TabIndex = 997
        Me.lblFhyo2_2Kingaku27No2.TabStop = False
        Me.lblFhyo2_2Kingaku27No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku27No1
        '
        Appearance220.TextHAlignAsString = "Center"
        Appearance220.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku27No1.Appearance = Appearance220
        Me.lblFhyo2_2Kingaku27No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27No1.Location = New System.Drawing.Point(348, 1109)
        Me.lblFhyo2_2Kingaku27No1.Name = "lblFhyo2_2Kingaku27No1"
        Me.lblFhyo2_2Kingaku27No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku27No1.TabIndex = 996
        Me.lblFhyo2_2Kingaku27No1.Text = "27"
        '
        'lblFhyo2_2Kingaku26x6
        '
        Appearance221.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku26x6.Appearance = Appearance221
        Me.lblFhyo2_2Kingaku26x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku26x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku26x6.JustifyFull = True
        Me.lblFhyo2_2Kingaku26x6.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku26x6.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku26x6.Location = New System.Drawing.Point(84, 1093)
        Me.lblFhyo2_2Kingaku26x6.Name = "lblFhyo2_2Kingaku26x6"
        Me.lblFhyo2_2Kingaku26x6.Size = New System.Drawing.Size(32, 20)
        Me.lblFhyo2_2Kingaku26x6.TabIndex = 1002
        Me.lblFhyo2_2Kingaku26x6.Text = "又は"
        '
        'lblFhyo2_2Kingaku26x8
        '
        Appearance222.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku26x8.Appearance = Appearance222
        Me.lblFhyo2_2Kingaku26x8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku26x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku26x8.JustifyFull = True
        Me.lblFhyo2_2Kingaku26x8.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku26x8.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku26x8.Location = New System.Drawing.Point(124, 1093)
        Me.lblFhyo2_2Kingaku26x8.Name = "lblFhyo2_2Kingaku26x8"
        Me.lblFhyo2_2Kingaku26x8.Size = New System.Drawing.Size(53, 20)
        Me.lblFhyo2_2Kingaku26x8.TabIndex = 1004
        Me.lblFhyo2_2Kingaku26x8.Text = "の金額）"
        '
        'llblFhyo2_2Kingaku26x5x1
        '
        Appearance223.TextHAlignAsString = "Center"
        Appearance223.TextVAlignAsString = "Middle"
        Me.llblFhyo2_2Kingaku26x5x1.Appearance = Appearance223
        Me.llblFhyo2_2Kingaku26x5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.llblFhyo2_2Kingaku26x5x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.llblFhyo2_2Kingaku26x5x1.Location = New System.Drawing.Point(69, 1089)
        Me.llblFhyo2_2Kingaku26x5x1.Name = "llblFhyo2_2Kingaku26x5x1"
        Me.llblFhyo2_2Kingaku26x5x1.Size = New System.Drawing.Size(19, 20)
        Me.llblFhyo2_2Kingaku26x5x1.TabIndex = 1005
        Me.llblFhyo2_2Kingaku26x5x1.Text = "21"
        '
        'lblFhyo2_2Kingaku26x4
        '
        Appearance224.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku26x4.Appearance = Appearance224
        Me.lblFhyo2_2Kingaku26x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku26x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku26x4.JustifyFull = True
        Me.lblFhyo2_2Kingaku26x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku26x4.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku26x4.Location = New System.Drawing.Point(36, 1093)
        Me.lblFhyo2_2Kingaku26x4.Name = "lblFhyo2_2Kingaku26x4"
        Me.lblFhyo2_2Kingaku26x4.Size = New System.Drawing.Size(45, 20)
        Me.lblFhyo2_2Kingaku26x4.TabIndex = 1000
        Me.lblFhyo2_2Kingaku26x4.Text = "（⑱、"
        '
        'lblFhyo2_2Kingaku26No2
        '
        Me.lblFhyo2_2Kingaku26No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_2Kingaku26No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_2Kingaku26No2.IsEllipse = True
        Me.lblFhyo2_2Kingaku26No2.Location = New System.Drawing.Point(351, 1082)
        Me.lblFhyo2_2Kingaku26No2.Name = "lblFhyo2_2Kingaku26No2"
        Me.lblFhyo2_2Kingaku26No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_2Kingaku26No2.TabIndex = 120
        Me.lblFhyo2_2Kingaku26No2.TabStop = False
        Me.lblFhyo2_2Kingaku26No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_2Kingaku26x7
        '
        Appearance225.TextHAlignAsString = "Center"
        Appearance225.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku26x7.Appearance = Appearance225
        Me.lblFhyo2_2Kingaku26x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku26x7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku26x7.Location = New System.Drawing.Point(111, 1089)
        Me.lblFhyo2_2Kingaku26x7.Name = "lblFhyo2_2Kingaku26x7"
        Me.lblFhyo2_2Kingaku26x7.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku26x7.TabIndex = 1006
        Me.lblFhyo2_2Kingaku26x7.Text = "22"
        '
        'lblFhyo2_2Kingaku26No1
        '
        Appearance226.TextHAlignAsString = "Center"
        Appearance226.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku26No1.Appearance = Appearance226
        Me.lblFhyo2_2Kingaku26No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku26No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku26No1.Location = New System.Drawing.Point(348, 1068)
        Me.lblFhyo2_2Kingaku26No1.Name = "lblFhyo2_2Kingaku26No1"
        Me.lblFhyo2_2Kingaku26No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_2Kingaku26No1.TabIndex = 116
        Me.lblFhyo2_2Kingaku26No1.Text = "26"
        '
        'lblFhyo2_2Kingaku27x6
        '
        Appearance227.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku27x6.Appearance = Appearance227
        Me.lblFhyo2_2Kingaku27x6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27x6.JustifyFull = True
        Me.lblFhyo2_2Kingaku27x6.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku27x6.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku27x6.Location = New System.Drawing.Point(84, 1133)
        Me.lblFhyo2_2Kingaku27x6.Name = "lblFhyo2_2Kingaku27x6"
        Me.lblFhyo2_2Kingaku27x6.Size = New System.Drawing.Size(32, 20)
        Me.lblFhyo2_2Kingaku27x6.TabIndex = 1009
        Me.lblFhyo2_2Kingaku27x6.Text = "又は"
        '
        'lblFhyo2_2Kingaku27x8
        '
        Appearance228.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku27x8.Appearance = Appearance228
        Me.lblFhyo2_2Kingaku27x8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27x8.JustifyFull = True
        Me.lblFhyo2_2Kingaku27x8.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku27x8.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku27x8.Location = New System.Drawing.Point(124, 1133)
        Me.lblFhyo2_2Kingaku27x8.Name = "lblFhyo2_2Kingaku27x8"
        Me.lblFhyo2_2Kingaku27x8.Size = New System.Drawing.Size(53, 20)
        Me.lblFhyo2_2Kingaku27x8.TabIndex = 1011
        Me.lblFhyo2_2Kingaku27x8.Text = "の金額）"
        '
        'lblFhyo2_2Kingaku27x5x1
        '
        Appearance229.TextHAlignAsString = "Center"
        Appearance229.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku27x5x1.Appearance = Appearance229
        Me.lblFhyo2_2Kingaku27x5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27x5x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27x5x1.Location = New System.Drawing.Point(69, 1129)
        Me.lblFhyo2_2Kingaku27x5x1.Name = "lblFhyo2_2Kingaku27x5x1"
        Me.lblFhyo2_2Kingaku27x5x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku27x5x1.TabIndex = 1012
        Me.lblFhyo2_2Kingaku27x5x1.Text = "21"
        '
        'lblFhyo2_2Kingaku27x4
        '
        Appearance230.TextVAlignAsString = "Top"
        Me.lblFhyo2_2Kingaku27x4.Appearance = Appearance230
        Me.lblFhyo2_2Kingaku27x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27x4.JustifyFull = True
        Me.lblFhyo2_2Kingaku27x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_2Kingaku27x4.JustifyPaddingRight = 1
        Me.lblFhyo2_2Kingaku27x4.Location = New System.Drawing.Point(36, 1133)
        Me.lblFhyo2_2Kingaku27x4.Name = "lblFhyo2_2Kingaku27x4"
        Me.lblFhyo2_2Kingaku27x4.Size = New System.Drawing.Size(45, 20)
        Me.lblFhyo2_2Kingaku27x4.TabIndex = 1007
        Me.lblFhyo2_2Kingaku27x4.Text = "（⑱、"
        '
        'lblFhyo2_2Kingaku27x7
        '
        Appearance231.TextHAlignAsString = "Center"
        Appearance231.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku27x7.Appearance = Appearance231
        Me.lblFhyo2_2Kingaku27x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27x7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27x7.Location = New System.Drawing.Point(111, 1129)
        Me.lblFhyo2_2Kingaku27x7.Name = "lblFhyo2_2Kingaku27x7"
        Me.lblFhyo2_2Kingaku27x7.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku27x7.TabIndex = 1013
        Me.lblFhyo2_2Kingaku27x7.Text = "22"
        '
        'lblFhyo2_2Kingaku26x10x1
        '
        Appearance232.TextHAlignAsString = "Center"
        Appearance232.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku26x10x1.Appearance = Appearance232
        Me.lblFhyo2_2Kingaku26x10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku26x10x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku26x10x1.Location = New System.Drawing.Point(180, 1089)
        Me.lblFhyo2_2Kingaku26x10x1.Name = "lblFhyo2_2Kingaku26x10x1"
        Me.lblFhyo2_2Kingaku26x10x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku26x10x1.TabIndex = 964
        Me.lblFhyo2_2Kingaku26x10x1.Text = "23"
        '
        'lblFhyo2_2Kingaku26x12x1
        '
        Appearance233.TextHAlignAsString = "Center"
        Appearance233.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku26x12x1.Appearance = Appearance233
        Me.lblFhyo2_2Kingaku26x12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku26x12x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku26x12x1.Location = New System.Drawing.Point(212, 1089)
        Me.lblFhyo2_2Kingaku26x12x1.Name = "lblFhyo2_2Kingaku26x12x1"
        Me.lblFhyo2_2Kingaku26x12x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku26x12x1.TabIndex = 970
        Me.lblFhyo2_2Kingaku26x12x1.Text = "24"
        '
        'lblFhyo2_2Kingaku26x14x1
        '
        Appearance234.TextHAlignAsString = "Center"
        Appearance234.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku26x14x1.Appearance = Appearance234
        Me.lblFhyo2_2Kingaku26x14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku26x14x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku26x14x1.Location = New System.Drawing.Point(241, 1089)
        Me.lblFhyo2_2Kingaku26x14x1.Name = "lblFhyo2_2Kingaku26x14x1"
        Me.lblFhyo2_2Kingaku26x14x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku26x14x1.TabIndex = 969
        Me.lblFhyo2_2Kingaku26x14x1.Text = "25"
        '
        'lblFhyo2_2Kingaku27x10x1
        '
        Appearance235.TextHAlignAsString = "Center"
        Appearance235.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku27x10x1.Appearance = Appearance235
        Me.lblFhyo2_2Kingaku27x10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27x10x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27x10x1.Location = New System.Drawing.Point(180, 1129)
        Me.lblFhyo2_2Kingaku27x10x1.Name = "lblFhyo2_2Kingaku27x10x1"
        Me.lblFhyo2_2Kingaku27x10x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku27x10x1.TabIndex = 976
        Me.lblFhyo2_2Kingaku27x10x1.Text = "23"
        '
        'lblFhyo2_2Kingaku27x12x1
        '
        Appearance236.TextHAlignAsString = "Center"
        Appearance236.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku27x12x1.Appearance = Appearance236
        Me.lblFhyo2_2Kingaku27x12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27x12x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27x12x1.Location = New System.Drawing.Point(212, 1129)
        Me.lblFhyo2_2Kingaku27x12x1.Name = "lblFhyo2_2Kingaku27x12x1"
        Me.lblFhyo2_2Kingaku27x12x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku27x12x1.TabIndex = 982
        Me.lblFhyo2_2Kingaku27x12x1.Text = "24"
        '
        'lblFhyo2_2Kingaku27x14x1
        '
        Appearance237.TextHAlignAsString = "Center"
        Appearance237.TextVAlignAsString = "Middle"
        Me.lblFhyo2_2Kingaku27x14x1.Appearance = Appearance237
        Me.lblFhyo2_2Kingaku27x14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_2Kingaku27x14x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_2Kingaku27x14x1.Location = New System.Drawing.Point(241, 1129)
        Me.lblFhyo2_2Kingaku27x14x1.Name = "lblFhyo2_2Kingaku27x14x1"
        Me.lblFhyo2_2Kingaku27x14x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_2Kingaku27x14x1.TabIndex = 979
        Me.lblFhyo2_2Kingaku27x14x1.Text = "25"
        '
        'pnlKingaku
        '
        Me.pnlKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku1C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku12C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku12B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku12A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku11X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku11C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku11B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku11A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku12X)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine80)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine79)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25B)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine77)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9B)
        Me.pnlKingaku.Controls.Add(Me.txtKazeiUriageRate)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku1B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku13X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku13C)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine69)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine68)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku1X)
        Me.pnlKingaku.Controls.Add(Me.lblYen4)
        Me.pnlKingaku.Controls.Add(Me.lblYen3)
        Me.pnlKingaku.Controls.Add(Me.lblYen2)
        Me.pnlKingaku.Controls.Add(Me.lblKazeiUriageRate3)
        Me.pnlKingaku.Controls.Add(Me.lblKazeiUriageRate4)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine30)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine29)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine28)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine27)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine24)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine23)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine22)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine21)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine20)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine18)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine17)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine16)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine15)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine14)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine13)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine11)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku1A)
        Me.pnlKingaku.Controls.Add(Me.lblYen1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku28X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku27X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku26X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku23X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku7X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku4X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku28C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku27C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku26C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku23C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku28B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku27B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku26B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku23B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9A)
        Me.pnlKingaku.Controls.Add(Me.lblTotalX1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalX2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku27A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku26A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku28A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku23A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18A)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine126)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine133)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine56)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine120)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine127)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine134)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine59)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine121)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine128)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine135)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine122)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine129)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine136)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine64)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine123)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine130)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine137)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine74)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine124)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine131)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine138)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine125)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine132)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine139)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine70)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine72)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine71)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine73)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine75)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine76)
        Me.pnlKingaku.Location = New System.Drawing.Point(368, 1)
        Me.pnlKingaku.Name = "pnlKingaku"
        Me.pnlKingaku.Size = New System.Drawing.Size(575, 1192)
        Me.pnlKingaku.TabIndex = 2
        '
        'txtFhyo2_2Kingaku1C
        '
        Me.txtFhyo2_2Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_2Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo2_2Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_2Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_2Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_2Kingaku1C.Location = New System.Drawing.Point(289, 57)
        Me.txtFhyo2_2Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_2Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_2Kingaku1C.Name = "txtFhyo2_2Kingaku1C"
    End Sub

End Class
