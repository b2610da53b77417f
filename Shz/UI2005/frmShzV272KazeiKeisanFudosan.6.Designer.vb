Partial Public Class frmShzV272KazeiKeisanFudosan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim UltraLabel3Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel3Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblYenB
        '
        UltraLabel3Appearance68.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance68.TextHAlignAsString = "Right"
        UltraLabel3Appearance68.TextVAlignAsString = "Top"
        Me.lblYenB.Appearance = UltraLabel3Appearance68
        Me.lblYenB.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenB.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYenB.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenB.Location = New System.Drawing.Point(380, -1)
        Me.lblYenB.Name = "lblYenB"
        Me.lblYenB.Size = New System.Drawing.Size(164, 40)
        Me.lblYenB.TabIndex = 861
        Me.lblYenB.Text = "円"
        '
        'lblYenA
        '
        UltraLabel3Appearance69.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance69.TextHAlignAsString = "Right"
        UltraLabel3Appearance69.TextVAlignAsString = "Top"
        Me.lblYenA.Appearance = UltraLabel3Appearance69
        Me.lblYenA.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYenA.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYenA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYenA.Location = New System.Drawing.Point(217, -1)
        Me.lblYenA.Name = "lblYenA"
        Me.lblYenA.Size = New System.Drawing.Size(164, 40)
        Me.lblYenA.TabIndex = 860
        Me.lblYenA.Text = "円"
        '
        'lblFudosanKazei7No
        '
        UltraLabel3Appearance70.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance70.TextHAlignAsString = "Center"
        UltraLabel3Appearance70.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei7No.Appearance = UltraLabel3Appearance70
        Me.lblFudosanKazei7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei7No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei7No.Location = New System.Drawing.Point(184, 234)
        Me.lblFudosanKazei7No.Name = "lblFudosanKazei7No"
        Me.lblFudosanKazei7No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei7No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei7No.TabIndex = 857
        Me.lblFudosanKazei7No.Text = "⑦"
        '
        'lblFudosanKazei6No
        '
        UltraLabel3Appearance71.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance71.TextHAlignAsString = "Center"
        UltraLabel3Appearance71.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei6No.Appearance = UltraLabel3Appearance71
        Me.lblFudosanKazei6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei6No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei6No.Location = New System.Drawing.Point(184, 195)
        Me.lblFudosanKazei6No.Name = "lblFudosanKazei6No"
        Me.lblFudosanKazei6No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei6No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei6No.TabIndex = 856
        Me.lblFudosanKazei6No.Text = "⑥"
        '
        'lblFudosanKazei5No
        '
        UltraLabel3Appearance72.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance72.TextHAlignAsString = "Center"
        UltraLabel3Appearance72.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei5No.Appearance = UltraLabel3Appearance72
        Me.lblFudosanKazei5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei5No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei5No.Location = New System.Drawing.Point(184, 156)
        Me.lblFudosanKazei5No.Name = "lblFudosanKazei5No"
        Me.lblFudosanKazei5No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei5No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei5No.TabIndex = 855
        Me.lblFudosanKazei5No.Text = "⑤"
        '
        'lblFudosanKazei4No
        '
        UltraLabel3Appearance73.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance73.TextHAlignAsString = "Center"
        UltraLabel3Appearance73.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei4No.Appearance = UltraLabel3Appearance73
        Me.lblFudosanKazei4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei4No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei4No.Location = New System.Drawing.Point(184, 116)
        Me.lblFudosanKazei4No.Name = "lblFudosanKazei4No"
        Me.lblFudosanKazei4No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei4No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei4No.TabIndex = 853
        Me.lblFudosanKazei4No.Text = "④"
        '
        'lblFudosanKazei3No
        '
        UltraLabel3Appearance74.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance74.TextHAlignAsString = "Center"
        UltraLabel3Appearance74.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei3No.Appearance = UltraLabel3Appearance74
        Me.lblFudosanKazei3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei3No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei3No.Location = New System.Drawing.Point(184, 77)
        Me.lblFudosanKazei3No.Name = "lblFudosanKazei3No"
        Me.lblFudosanKazei3No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei3No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei3No.TabIndex = 852
        Me.lblFudosanKazei3No.Text = "③"
        '
        'lblFudosanKazei2No
        '
        UltraLabel3Appearance75.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance75.TextHAlignAsString = "Center"
        UltraLabel3Appearance75.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei2No.Appearance = UltraLabel3Appearance75
        Me.lblFudosanKazei2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei2No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei2No.Location = New System.Drawing.Point(184, 38)
        Me.lblFudosanKazei2No.Name = "lblFudosanKazei2No"
        Me.lblFudosanKazei2No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei2No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei2No.TabIndex = 851
        Me.lblFudosanKazei2No.Text = "②"
        '
        'lblFudosanKazei1No
        '
        UltraLabel3Appearance76.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance76.TextHAlignAsString = "Center"
        UltraLabel3Appearance76.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei1No.Appearance = UltraLabel3Appearance76
        Me.lblFudosanKazei1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei1No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei1No.Location = New System.Drawing.Point(184, -1)
        Me.lblFudosanKazei1No.Name = "lblFudosanKazei1No"
        Me.lblFudosanKazei1No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei1No.Size = New System.Drawing.Size(34, 40)
        Me.lblFudosanKazei1No.TabIndex = 850
        Me.lblFudosanKazei1No.Text = "①"
        '
        'lblShunyuTotal
        '
        UltraLabel3Appearance77.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance77.TextHAlignAsString = "Center"
        UltraLabel3Appearance77.TextVAlignAsString = "Middle"
        Me.lblShunyuTotal.Appearance = UltraLabel3Appearance77
        Me.lblShunyuTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuTotal.Location = New System.Drawing.Point(35, 116)
        Me.lblShunyuTotal.Name = "lblShunyuTotal"
        Me.lblShunyuTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShunyuTotal.Size = New System.Drawing.Size(150, 40)
        Me.lblShunyuTotal.TabIndex = 849
        Me.lblShunyuTotal.Text = "計"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Shape_RectangleShadow
        Me.JalnorexLine11.Location = New System.Drawing.Point(3, -2)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(705, 549)
        Me.JalnorexLine11.TabIndex = 1238
        Me.JalnorexLine11.TabStop = False
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblKazeiTorihikiKingakuC2)
        Me.pnlHeader.Controls.Add(Me.lblKazeiTorihikiB2)
        Me.pnlHeader.Controls.Add(Me.lblKetusanGakuA2)
        Me.pnlHeader.Controls.Add(Me.lblKazeiTorihikiKingakuC1)
        Me.pnlHeader.Controls.Add(Me.lblKazeiTorihikiB1)
        Me.pnlHeader.Controls.Add(Me.lblKetusanGakuA1)
        Me.pnlHeader.Controls.Add(Me.lblKamoku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlHeader.Location = New System.Drawing.Point(48, 78)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(712, 55)
        Me.pnlHeader.TabIndex = 1198
        '
        'lblKazeiTorihikiKingakuC2
        '
        UltraLabel3Appearance78.TextHAlignAsString = "Center"
        UltraLabel3Appearance78.TextVAlignAsString = "Bottom"
        Me.lblKazeiTorihikiKingakuC2.Appearance = UltraLabel3Appearance78
        Me.lblKazeiTorihikiKingakuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiTorihikiKingakuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihikiKingakuC2.Location = New System.Drawing.Point(572, 26)
        Me.lblKazeiTorihikiKingakuC2.Name = "lblKazeiTorihikiKingakuC2"
        Me.lblKazeiTorihikiKingakuC2.Size = New System.Drawing.Size(104, 24)
        Me.lblKazeiTorihikiKingakuC2.TabIndex = 871
        Me.lblKazeiTorihikiKingakuC2.Text = "課税取引金額"
        '
        'lblKazeiTorihikiB2
        '
        UltraLabel3Appearance79.TextVAlignAsString = "Top"
        Me.lblKazeiTorihikiB2.Appearance = UltraLabel3Appearance79
        Me.lblKazeiTorihikiB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiTorihikiB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihikiB2.Location = New System.Drawing.Point(400, 22)
        Me.lblKazeiTorihikiB2.Name = "lblKazeiTorihikiB2"
        Me.lblKazeiTorihikiB2.Size = New System.Drawing.Size(128, 26)
        Me.lblKazeiTorihikiB2.TabIndex = 870
        Me.lblKazeiTorihikiB2.Text = "Ａのうち課税取引にならないもの"
        '
        'lblKetusanGakuA2
        '
        UltraLabel3Appearance80.TextHAlignAsString = "Center"
        UltraLabel3Appearance80.TextVAlignAsString = "Bottom"
        Me.lblKetusanGakuA2.Appearance = UltraLabel3Appearance80
        Me.lblKetusanGakuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKetusanGakuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKetusanGakuA2.Location = New System.Drawing.Point(243, 26)
        Me.lblKetusanGakuA2.Name = "lblKetusanGakuA2"
        Me.lblKetusanGakuA2.Size = New System.Drawing.Size(104, 24)
        Me.lblKetusanGakuA2.TabIndex = 869
        Me.lblKetusanGakuA2.Text = "決　算　額"
        '
        'lblKazeiTorihikiKingakuC1
        '
        UltraLabel3Appearance81.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance81.TextHAlignAsString = "Center"
        UltraLabel3Appearance81.TextVAlignAsString = "Top"
        Me.lblKazeiTorihikiKingakuC1.Appearance = UltraLabel3Appearance81
        Me.lblKazeiTorihikiKingakuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiTorihikiKingakuC1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiTorihikiKingakuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihikiKingakuC1.Location = New System.Drawing.Point(543, 3)
        Me.lblKazeiTorihikiKingakuC1.Name = "lblKazeiTorihikiKingakuC1"
        Me.lblKazeiTorihikiKingakuC1.Size = New System.Drawing.Size(164, 50)
        Me.lblKazeiTorihikiKingakuC1.TabIndex = 868
        Me.lblKazeiTorihikiKingakuC1.Text = "Ｃ（Ａ－Ｂ）"
        '
        'lblKazeiTorihikiB1
        '
        UltraLabel3Appearance82.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance82.TextHAlignAsString = "Right"
        UltraLabel3Appearance82.TextVAlignAsString = "Top"
        Me.lblKazeiTorihikiB1.Appearance = UltraLabel3Appearance82
        Me.lblKazeiTorihikiB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiTorihikiB1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiTorihikiB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihikiB1.Location = New System.Drawing.Point(380, 3)
        Me.lblKazeiTorihikiB1.Name = "lblKazeiTorihikiB1"
        Me.lblKazeiTorihikiB1.Size = New System.Drawing.Size(164, 50)
        Me.lblKazeiTorihikiB1.TabIndex = 867
        Me.lblKazeiTorihikiB1.Text = "Ｂ"
        '
        'lblKetusanGakuA1
        '
        UltraLabel3Appearance83.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance83.TextHAlignAsString = "Right"
        UltraLabel3Appearance83.TextVAlignAsString = "Top"
        Me.lblKetusanGakuA1.Appearance = UltraLabel3Appearance83
        Me.lblKetusanGakuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKetusanGakuA1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKetusanGakuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKetusanGakuA1.Location = New System.Drawing.Point(217, 3)
        Me.lblKetusanGakuA1.Name = "lblKetusanGakuA1"
        Me.lblKetusanGakuA1.Size = New System.Drawing.Size(164, 50)
        Me.lblKetusanGakuA1.TabIndex = 866
        Me.lblKetusanGakuA1.Text = "Ａ"
        '
        'lblKamoku
        '
        UltraLabel3Appearance84.BorderColor = System.Drawing.Color.Black
        UltraLabel3Appearance84.TextHAlignAsString = "Center"
        UltraLabel3Appearance84.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = UltraLabel3Appearance84
        Me.lblKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.Location = New System.Drawing.Point(4, 3)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(214, 50)
        Me.lblKamoku.TabIndex = 865
        Me.lblKamoku.Text = "科　　　　目"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Shape_RectangleShadow
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(705, 52)
        Me.JalnorexLine2.TabIndex = 837
        Me.JalnorexLine2.TabStop = False
        '
        'lblFudosanSyotoku
        '
        UltraLabel3Appearance85.TextHAlignAsString = "Center"
        UltraLabel3Appearance85.TextVAlignAsString = "Bottom"
        Me.lblFudosanSyotoku.Appearance = UltraLabel3Appearance85
        Me.lblFudosanSyotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanSyotoku.Location = New System.Drawing.Point(632, 51)
        Me.lblFudosanSyotoku.Name = "lblFudosanSyotoku"
        Me.lblFudosanSyotoku.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanSyotoku.TabIndex = 1197
        Me.lblFudosanSyotoku.Text = "(不動産所得用)"
        '
        'lblKazeiTorihikiF
        '
        UltraLabel3Appearance86.TextVAlignAsString = "Middle"
        Me.lblKazeiTorihikiF.Appearance = UltraLabel3Appearance86
        Me.lblKazeiTorihikiF.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihikiF.JustifyFull = True
        Me.lblKazeiTorihikiF.JustifyPaddingLeft = 5
        Me.lblKazeiTorihikiF.JustifyPaddingRight = 5
        Me.lblKazeiTorihikiF.Location = New System.Drawing.Point(321, 32)
        Me.lblKazeiTorihikiF.Name = "lblKazeiTorihikiF"
        Me.lblKazeiTorihikiF.Size = New System.Drawing.Size(208, 24)
        Me.lblKazeiTorihikiF.TabIndex = 1196
        Me.lblKazeiTorihikiF.Text = "課税取引金額計算表"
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
        Me.uclFixGuide.TabIndex = 1199
        Me.uclFixGuide.TabStop = False
        '
        'frmShzV272KazeiKeisanFudosan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlKazeiTorihikiN)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lblFudosanSyotoku)
        Me.Controls.Add(Me.lblKazeiTorihikiF)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzV272KazeiKeisanFudosan"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblKazeiTorihikiF, 0)
        Me.Controls.SetChildIndex(Me.lblFudosanSyotoku, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlKazeiTorihikiN, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlKazeiTorihikiN.ResumeLayout(False)
        Me.pnlKazeiTorihikiN.PerformLayout()
        CType(Me.txtFudosanKazei15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazeiName12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazeiName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudosanKazei1A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
