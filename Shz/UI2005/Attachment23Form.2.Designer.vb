Partial Public Class frmShzVR030Fuhyo23
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance695 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance701 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance716 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance403 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo2_3Kingaku25x6x2
        '
        Me.lblFhyo2_3Kingaku25x6x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku25x6x1
        '
        Appearance695.TextHAlignAsString = "Center"
        Appearance695.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku25x6x1.Appearance = Appearance695
        Me.lblFhyo2_3Kingaku25x6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25x6x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25x6x1.Location = New System.Drawing.Point(179, 1045)
        Me.lblFhyo2_3Kingaku25x6x1.Name = "lblFhyo2_3Kingaku25x6x1"
        Me.lblFhyo2_3Kingaku25x6x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku25x6x1.TabIndex = 938
        Me.lblFhyo2_3Kingaku25x6x1.Text = "21"
        '
        'lblFhyo2_3Kingaku25x5
        '
        Appearance701.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku25x5.Appearance = Appearance701
        Me.lblFhyo2_3Kingaku25x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25x5.JustifyFull = True
        Me.lblFhyo2_3Kingaku25x5.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku25x5.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku25x5.Location = New System.Drawing.Point(164, 1049)
        Me.lblFhyo2_3Kingaku25x5.Name = "lblFhyo2_3Kingaku25x5"
        Me.lblFhyo2_3Kingaku25x5.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_3Kingaku25x5.TabIndex = 959
        Me.lblFhyo2_3Kingaku25x5.Text = "±"
        '
        'lblFhyo2_3Kingaku24x6x2
        '
        Me.lblFhyo2_3Kingaku24x6x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku24x6x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku24x6x2.IsEllipse = True
        Me.lblFhyo2_3Kingaku24x6x2.Location = New System.Drawing.Point(182, 1009)
        Me.lblFhyo2_3Kingaku24x6x2.Name = "lblFhyo2_3Kingaku24x6x2"
        Me.lblFhyo2_3Kingaku24x6x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku24x6x2.TabIndex = 936
        Me.lblFhyo2_3Kingaku24x6x2.TabStop = False
        Me.lblFhyo2_3Kingaku24x6x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku24x6x1
        '
        Appearance716.TextHAlignAsString = "Center"
        Appearance716.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku24x6x1.Appearance = Appearance716
        Me.lblFhyo2_3Kingaku24x6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24x6x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24x6x1.Location = New System.Drawing.Point(179, 1005)
        Me.lblFhyo2_3Kingaku24x6x1.Name = "lblFhyo2_3Kingaku24x6x1"
        Me.lblFhyo2_3Kingaku24x6x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku24x6x1.TabIndex = 935
        Me.lblFhyo2_3Kingaku24x6x1.Text = "21"
        '
        'lblFhyo2_3Kingaku23x2
        '
        Appearance2.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku23x2.Appearance = Appearance2
        Me.lblFhyo2_3Kingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku23x2.JustifyFull = True
        Me.lblFhyo2_3Kingaku23x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku23x2.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku23x2.Location = New System.Drawing.Point(35, 965)
        Me.lblFhyo2_3Kingaku23x2.Name = "lblFhyo2_3Kingaku23x2"
        Me.lblFhyo2_3Kingaku23x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku23x2.TabIndex = 958
        Me.lblFhyo2_3Kingaku23x2.Text = "に供した（譲渡した）場合の加算額"
        '
        'lblFhyo2_3Kingaku23x1
        '
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_3Kingaku23x1.Appearance = Appearance1
        Me.lblFhyo2_3Kingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku23x1.JustifyFull = True
        Me.lblFhyo2_3Kingaku23x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku23x1.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku23x1.Location = New System.Drawing.Point(35, 945)
        Me.lblFhyo2_3Kingaku23x1.Name = "lblFhyo2_3Kingaku23x1"
        Me.lblFhyo2_3Kingaku23x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku23x1.TabIndex = 957
        Me.lblFhyo2_3Kingaku23x1.Text = "居住用賃貸建物を課税賃貸用"
        '
        'lblFhyo2_3Kingaku23No2
        '
        Me.lblFhyo2_3Kingaku23No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku23No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku23No2.IsEllipse = True
        Me.lblFhyo2_3Kingaku23No2.Location = New System.Drawing.Point(351, 959)
        Me.lblFhyo2_3Kingaku23No2.Name = "lblFhyo2_3Kingaku23No2"
        Me.lblFhyo2_3Kingaku23No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku23No2.TabIndex = 956
        Me.lblFhyo2_3Kingaku23No2.TabStop = False
        Me.lblFhyo2_3Kingaku23No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku23No1
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku23No1.Appearance = Appearance37
        Me.lblFhyo2_3Kingaku23No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku23No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku23No1.Location = New System.Drawing.Point(348, 945)
        Me.lblFhyo2_3Kingaku23No1.Name = "lblFhyo2_3Kingaku23No1"
        Me.lblFhyo2_3Kingaku23No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku23No1.TabIndex = 955
        Me.lblFhyo2_3Kingaku23No1.Text = "23"
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(34, 944)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine59.TabIndex = 954
        Me.JalnorexLine59.TabStop = False
        '
        'lblFhyo2_3Kingaku25x3
        '
        Appearance403.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku25x3.Appearance = Appearance403
        Me.lblFhyo2_3Kingaku25x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25x3.JustifyFull = True
        Me.lblFhyo2_3Kingaku25x3.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku25x3.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku25x3.Location = New System.Drawing.Point(256, 1050)
        Me.lblFhyo2_3Kingaku25x3.Name = "lblFhyo2_3Kingaku25x3"
        Me.lblFhyo2_3Kingaku25x3.Size = New System.Drawing.Size(91, 18)
        Me.lblFhyo2_3Kingaku25x3.TabIndex = 937
        Me.lblFhyo2_3Kingaku25x3.Text = "〕がマイナスの時"
        '
        'lblFhyo2_3Kingaku24x3
        '
        Appearance6.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku24x3.Appearance = Appearance6
        Me.lblFhyo2_3Kingaku24x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24x3.JustifyFull = True
        Me.lblFhyo2_3Kingaku24x3.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku24x3.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku24x3.Location = New System.Drawing.Point(256, 1010)
        Me.lblFhyo2_3Kingaku24x3.Name = "lblFhyo2_3Kingaku24x3"
        Me.lblFhyo2_3Kingaku24x3.Size = New System.Drawing.Size(91, 18)
        Me.lblFhyo2_3Kingaku24x3.TabIndex = 934
        Me.lblFhyo2_3Kingaku24x3.Text = "〕がプラスの時"
        '
        'lblFhyo2_3Kingaku25x8x2
        '
        Me.lblFhyo2_3Kingaku25x8x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku25x8x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku25x8x2.IsEllipse = True
        Me.lblFhyo2_3Kingaku25x8x2.Location = New System.Drawing.Point(214, 1049)
        Me.lblFhyo2_3Kingaku25x8x2.Name = "lblFhyo2_3Kingaku25x8x2"
        Me.lblFhyo2_3Kingaku25x8x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku25x8x2.TabIndex = 953
        Me.lblFhyo2_3Kingaku25x8x2.TabStop = False
        Me.lblFhyo2_3Kingaku25x8x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku25x8x1
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku25x8x1.Appearance = Appearance39
        Me.lblFhyo2_3Kingaku25x8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25x8x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25x8x1.Location = New System.Drawing.Point(211, 1045)
        Me.lblFhyo2_3Kingaku25x8x1.Name = "lblFhyo2_3Kingaku25x8x1"
        Me.lblFhyo2_3Kingaku25x8x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku25x8x1.TabIndex = 952
        Me.lblFhyo2_3Kingaku25x8x1.Text = "22"
        '
        'lblFhyo2_3Kingaku25x7
        '
        Appearance52.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku25x7.Appearance = Appearance52
        Me.lblFhyo2_3Kingaku25x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25x7.JustifyFull = True
        Me.lblFhyo2_3Kingaku25x7.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku25x7.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku25x7.Location = New System.Drawing.Point(195, 1049)
        Me.lblFhyo2_3Kingaku25x7.Name = "lblFhyo2_3Kingaku25x7"
        Me.lblFhyo2_3Kingaku25x7.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_3Kingaku25x7.TabIndex = 951
        Me.lblFhyo2_3Kingaku25x7.Text = "±"
        '
        'lblFhyo2_3Kingaku25x10x2
        '
        Me.lblFhyo2_3Kingaku25x10x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku25x10x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku25x10x2.IsEllipse = True
        Me.lblFhyo2_3Kingaku25x10x2.Location = New System.Drawing.Point(243, 1049)
        Me.lblFhyo2_3Kingaku25x10x2.Name = "lblFhyo2_3Kingaku25x10x2"
        Me.lblFhyo2_3Kingaku25x10x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku25x10x2.TabIndex = 950
        Me.lblFhyo2_3Kingaku25x10x2.TabStop = False
        Me.lblFhyo2_3Kingaku25x10x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku24x10x2
        '
        Me.lblFhyo2_3Kingaku24x10x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku24x10x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku24x10x2.IsEllipse = True
        Me.lblFhyo2_3Kingaku24x10x2.Location = New System.Drawing.Point(243, 1009)
        Me.lblFhyo2_3Kingaku24x10x2.Name = "lblFhyo2_3Kingaku24x10x2"
        Me.lblFhyo2_3Kingaku24x10x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku24x10x2.TabIndex = 950
        Me.lblFhyo2_3Kingaku24x10x2.TabStop = False
        Me.lblFhyo2_3Kingaku24x10x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku24x8x2
        '
        Me.lblFhyo2_3Kingaku24x8x2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku24x8x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku24x8x2.IsEllipse = True
        Me.lblFhyo2_3Kingaku24x8x2.Location = New System.Drawing.Point(214, 1009)
        Me.lblFhyo2_3Kingaku24x8x2.Name = "lblFhyo2_3Kingaku24x8x2"
        Me.lblFhyo2_3Kingaku24x8x2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku24x8x2.TabIndex = 950
        Me.lblFhyo2_3Kingaku24x8x2.TabStop = False
        Me.lblFhyo2_3Kingaku24x8x2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku25x10x1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku25x10x1.Appearance = Appearance10
        Me.lblFhyo2_3Kingaku25x10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25x10x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25x10x1.Location = New System.Drawing.Point(240, 1045)
        Me.lblFhyo2_3Kingaku25x10x1.Name = "lblFhyo2_3Kingaku25x10x1"
        Me.lblFhyo2_3Kingaku25x10x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku25x10x1.TabIndex = 949
        Me.lblFhyo2_3Kingaku25x10x1.Text = "23"
        '
        'lblFhyo2_3Kingaku24x10x1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku24x10x1.Appearance = Appearance11
        Me.lblFhyo2_3Kingaku24x10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24x10x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24x10x1.Location = New System.Drawing.Point(240, 1005)
        Me.lblFhyo2_3Kingaku24x10x1.Name = "lblFhyo2_3Kingaku24x10x1"
        Me.lblFhyo2_3Kingaku24x10x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku24x10x1.TabIndex = 949
        Me.lblFhyo2_3Kingaku24x10x1.Text = "23"
        '
        'lblFhyo2_3Kingaku24x8x1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku24x8x1.Appearance = Appearance12
        Me.lblFhyo2_3Kingaku24x8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24x8x1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24x8x1.Location = New System.Drawing.Point(211, 1005)
        Me.lblFhyo2_3Kingaku24x8x1.Name = "lblFhyo2_3Kingaku24x8x1"
        Me.lblFhyo2_3Kingaku24x8x1.Size = New System.Drawing.Size(19, 20)
        Me.lblFhyo2_3Kingaku24x8x1.TabIndex = 949
        Me.lblFhyo2_3Kingaku24x8x1.Text = "22"
        '
        'lblFhyo2_3Kingaku25x9
        '
        Appearance13.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku25x9.Appearance = Appearance13
        Me.lblFhyo2_3Kingaku25x9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku25x9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku25x9.JustifyFull = True
        Me.lblFhyo2_3Kingaku25x9.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku25x9.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku25x9.Location = New System.Drawing.Point(226, 1049)
        Me.lblFhyo2_3Kingaku25x9.Name = "lblFhyo2_3Kingaku25x9"
        Me.lblFhyo2_3Kingaku25x9.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_3Kingaku25x9.TabIndex = 948
        Me.lblFhyo2_3Kingaku25x9.Text = "＋"
        '
        'lblFhyo2_3Kingaku24x9
        '
        Appearance51.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku24x9.Appearance = Appearance51
        Me.lblFhyo2_3Kingaku24x9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24x9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24x9.JustifyFull = True
        Me.lblFhyo2_3Kingaku24x9.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku24x9.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku24x9.Location = New System.Drawing.Point(226, 1009)
        Me.lblFhyo2_3Kingaku24x9.Name = "lblFhyo2_3Kingaku24x9"
        Me.lblFhyo2_3Kingaku24x9.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_3Kingaku24x9.TabIndex = 948
        Me.lblFhyo2_3Kingaku24x9.Text = "＋"
        '
        'lblFhyo2_3Kingaku24x5
        '
        Appearance7.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku24x5.Appearance = Appearance7
        Me.lblFhyo2_3Kingaku24x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24x5.JustifyFull = True
        Me.lblFhyo2_3Kingaku24x5.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku24x5.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku24x5.Location = New System.Drawing.Point(164, 1009)
        Me.lblFhyo2_3Kingaku24x5.Name = "lblFhyo2_3Kingaku24x5"
        Me.lblFhyo2_3Kingaku24x5.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_3Kingaku24x5.TabIndex = 948
        Me.lblFhyo2_3Kingaku24x5.Text = "±"
        '
        'lblFhyo2_3Kingaku24x7
        '
        Appearance8.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku24x7.Appearance = Appearance8
        Me.lblFhyo2_3Kingaku24x7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku24x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku24x7.JustifyFull = True
        Me.lblFhyo2_3Kingaku24x7.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku24x7.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku24x7.Location = New System.Drawing.Point(195, 1009)
        Me.lblFhyo2_3Kingaku24x7.Name = "lblFhyo2_3Kingaku24x7"
        Me.lblFhyo2_3Kingaku24x7.Size = New System.Drawing.Size(20, 20)
        Me.lblFhyo2_3Kingaku24x7.TabIndex = 948
        Me.lblFhyo2_3Kingaku24x7.Text = "±"
        '
        'lblFhyo2_3Kingaku21No2
        '
        Me.lblFhyo2_3Kingaku21No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku21No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku21No2.IsEllipse = True
        Me.lblFhyo2_3Kingaku21No2.Location = New System.Drawing.Point(351, 877)
        Me.lblFhyo2_3Kingaku21No2.Name = "lblFhyo2_3Kingaku21No2"
        Me.lblFhyo2_3Kingaku21No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku21No2.TabIndex = 947
        Me.lblFhyo2_3Kingaku21No2.TabStop = False
        Me.lblFhyo2_3Kingaku21No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiUriageRateNo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRateNo.Appearance = Appearance14
        Me.lblKazeiUriageRateNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRateNo.Location = New System.Drawing.Point(348, 330)
        Me.lblKazeiUriageRateNo.Name = "lblKazeiUriageRateNo"
        Me.lblKazeiUriageRateNo.Size = New System.Drawing.Size(19, 40)
        Me.lblKazeiUriageRateNo.TabIndex = 946
        Me.lblKazeiUriageRateNo.Text = "⑧"
        '
        'lblFhyo2_3Kingaku12No
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku12No.Appearance = Appearance15
        Me.lblFhyo2_3Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku12No.Location = New System.Drawing.Point(348, 494)
        Me.lblFhyo2_3Kingaku12No.Name = "lblFhyo2_3Kingaku12No"
        Me.lblFhyo2_3Kingaku12No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku12No.TabIndex = 945
        Me.lblFhyo2_3Kingaku12No.Text = "⑫"
        '
        'lblFhyo2_3Kingaku11No
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku11No.Appearance = Appearance16
        Me.lblFhyo2_3Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku11No.Location = New System.Drawing.Point(348, 453)
        Me.lblFhyo2_3Kingaku11No.Name = "lblFhyo2_3Kingaku11No"
        Me.lblFhyo2_3Kingaku11No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku11No.TabIndex = 944
        Me.lblFhyo2_3Kingaku11No.Text = "⑪"
        '
        'lblFhyo2_3Kingaku11
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku11.Appearance = Appearance3
        Me.lblFhyo2_3Kingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku11.JustifyFull = True
        Me.lblFhyo2_3Kingaku11.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku11.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku11.Location = New System.Drawing.Point(35, 453)
        Me.lblFhyo2_3Kingaku11.Name = "lblFhyo2_3Kingaku11"
        Me.lblFhyo2_3Kingaku11.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_3Kingaku11.TabIndex = 942
        Me.lblFhyo2_3Kingaku11.Text = "特定課税仕入れに係る支払対価の額"
        '
        'lblFhyo2_3Kingaku24No2
        '
        Me.lblFhyo2_3Kingaku24No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku24No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku24No2.IsEllipse = True
        Me.lblFhyo2_3Kingaku24No2.Location = New System.Drawing.Point(351, 1000)
        Me.lblFhyo2_3Kingaku24No2.Name = "lblFhyo2_3Kingaku24No2"
        Me.lblFhyo2_3Kingaku24No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku24No2.TabIndex = 933
        Me.lblFhyo2_3Kingaku24No2.TabStop = False
        Me.lblFhyo2_3Kingaku24No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku22No2
        '
        Me.lblFhyo2_3Kingaku22No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_3Kingaku22No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_3Kingaku22No2.IsEllipse = True
        Me.lblFhyo2_3Kingaku22No2.Location = New System.Drawing.Point(351, 918)
        Me.lblFhyo2_3Kingaku22No2.Name = "lblFhyo2_3Kingaku22No2"
        Me.lblFhyo2_3Kingaku22No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_3Kingaku22No2.TabIndex = 932
        Me.lblFhyo2_3Kingaku22No2.TabStop = False
        Me.lblFhyo2_3Kingaku22No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo2_3Kingaku16x3
        '
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku16x3.Appearance = Appearance34
        Me.lblFhyo2_3Kingaku16x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku16x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku16x3.Location = New System.Drawing.Point(261, 678)
        Me.lblFhyo2_3Kingaku16x3.Name = "lblFhyo2_3Kingaku16x3"
        Me.lblFhyo2_3Kingaku16x3.Size = New System.Drawing.Size(86, 20)
        Me.lblFhyo2_3Kingaku16x3.TabIndex = 931
        Me.lblFhyo2_3Kingaku16x3.Text = "（⑮の金額）"
        '
        'lblFhyo2_3Kingaku1No
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku1No.Appearance = Appearance36
        Me.lblFhyo2_3Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku1No.Location = New System.Drawing.Point(348, 43)
        Me.lblFhyo2_3Kingaku1No.Name = "lblFhyo2_3Kingaku1No"
        Me.lblFhyo2_3Kingaku1No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku1No.TabIndex = 46
        Me.lblFhyo2_3Kingaku1No.Text = "①"
        '
        'lblFhyo2_3Kingaku1
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku1.Appearance = Appearance35
        Me.lblFhyo2_3Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku1.JustifyFull = True
        Me.lblFhyo2_3Kingaku1.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku1.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku1.Location = New System.Drawing.Point(35, 42)
        Me.lblFhyo2_3Kingaku1.Name = "lblFhyo2_3Kingaku1"
        Me.lblFhyo2_3Kingaku1.Size = New System.Drawing.Size(312, 41)
        Me.lblFhyo2_3Kingaku1.TabIndex = 49
        Me.lblFhyo2_3Kingaku1.Text = "課税売上額（税抜き）"
        '
        'lblKomoku
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = Appearance9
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
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 40)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine63.TabIndex = 928
        Me.JalnorexLine63.TabStop = False
        '
        'lblFhyo2_3Kingaku2No
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku2No.Appearance = Appearance50
        Me.lblFhyo2_3Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku2No.Location = New System.Drawing.Point(348, 84)
        Me.lblFhyo2_3Kingaku2No.Name = "lblFhyo2_3Kingaku2No"
        Me.lblFhyo2_3Kingaku2No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku2No.TabIndex = 58
        Me.lblFhyo2_3Kingaku2No.Text = "②"
        '
        'lblFhyo2_3Kingaku2
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku2.Appearance = Appearance41
        Me.lblFhyo2_3Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku2.JustifyFull = True
        Me.lblFhyo2_3Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku2.Location = New System.Drawing.Point(35, 84)
        Me.lblFhyo2_3Kingaku2.Name = "lblFhyo2_3Kingaku2"
        Me.lblFhyo2_3Kingaku2.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_3Kingaku2.TabIndex = 50
        Me.lblFhyo2_3Kingaku2.Text = "免税売上額"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(34, 83)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine62.TabIndex = 927
        Me.JalnorexLine62.TabStop = False
        '
        'lblFhyo2_3Kingaku3No
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku3No.Appearance = Appearance40
        Me.lblFhyo2_3Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku3No.Location = New System.Drawing.Point(348, 125)
        Me.lblFhyo2_3Kingaku3No.Name = "lblFhyo2_3Kingaku3No"
        Me.lblFhyo2_3Kingaku3No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_3Kingaku3No.TabIndex = 59
        Me.lblFhyo2_3Kingaku3No.Text = "③"
        '
        'lblFhyo2_3Kingaku3x2
        '
        Appearance38.TextVAlignAsString = "Top"
        Me.lblFhyo2_3Kingaku3x2.Appearance = Appearance38
        Me.lblFhyo2_3Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku3x2.JustifyFull = True
        Me.lblFhyo2_3Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku3x2.Location = New System.Drawing.Point(35, 145)
        Me.lblFhyo2_3Kingaku3x2.Name = "lblFhyo2_3Kingaku3x2"
        Me.lblFhyo2_3Kingaku3x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku3x2.TabIndex = 631
        Me.lblFhyo2_3Kingaku3x2.Text = "海外支店等へ移送した資産の価額"
        '
        'lblFhyo2_3Kingaku3x1
        '
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_3Kingaku3x1.Appearance = Appearance5
        Me.lblFhyo2_3Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku3x1.JustifyFull = True
        Me.lblFhyo2_3Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_3Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo2_3Kingaku3x1.Location = New System.Drawing.Point(35, 125)
        Me.lblFhyo2_3Kingaku3x1.Name = "lblFhyo2_3Kingaku3x1"
        Me.lblFhyo2_3Kingaku3x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_3Kingaku3x1.TabIndex = 51
        Me.lblFhyo2_3Kingaku3x1.Text = "非課税資産の輸出等の金額、"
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
        'lblFhyo2_3Kingaku4
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo2_3Kingaku4.Appearance = Appearance4
        Me.lblFhyo2_3Kingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_3Kingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_3Kingaku4.JustifyFull = True
        Me.lblFhyo2_3Kingaku4.JustifyPaddingLeft = 10
        Me.lblFhyo2_3Kingaku4.JustifyPaddingRight = 10
    End Sub
End Class
