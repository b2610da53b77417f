Partial Class frmShzVR030Fuhyo21
    Inherits frmShz8PerTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード"

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Infragistics_Win_Appearance718 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance719 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance720 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance721 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance722 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance723 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance724 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance725 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance726 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance727 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance728 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance729 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance730 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance731 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance732 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance733 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance734 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance735 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance736 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance737 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance738 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance739 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance740 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance741 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance742 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Infragistics_Win_Appearance743 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 657)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine48.TabIndex = 907
        Me.JalnorexLine48.TabStop = False
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine46.Location = New System.Drawing.Point(98, 699)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine46.TabIndex = 906
        Me.JalnorexLine46.TabStop = False
        Infragistics_Win_Appearance718.TextHAlignAsString = "Center"
        Infragistics_Win_Appearance718.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku19No.Appearance = Infragistics_Win_Appearance718
        Me.lblFhyo2_1Kingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku19No.Location = New System.Drawing.Point(348, 781)
        Me.lblFhyo2_1Kingaku19No.Name = "lblFhyo2_1Kingaku19No"
        Me.lblFhyo2_1Kingaku19No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku19No.TabIndex = 96
        Me.lblFhyo2_1Kingaku19No.Text = "⑲"
        Infragistics_Win_Appearance719.TextHAlignAsString = "Right"
        Infragistics_Win_Appearance719.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku19x3.Appearance = Infragistics_Win_Appearance719
        Me.lblFhyo2_1Kingaku19x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku19x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku19x3.Location = New System.Drawing.Point(172, 801)
        Me.lblFhyo2_1Kingaku19x3.Name = "lblFhyo2_1Kingaku19x3"
        Me.lblFhyo2_1Kingaku19x3.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo2_1Kingaku19x3.TabIndex = 612
        Me.lblFhyo2_1Kingaku19x3.Text = "〔⑰＋（⑱Ｘ④／⑦）〕"
        Infragistics_Win_Appearance720.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku19x2.Appearance = Infragistics_Win_Appearance720
        Me.lblFhyo2_1Kingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku19x2.Location = New System.Drawing.Point(99, 801)
        Me.lblFhyo2_1Kingaku19x2.Name = "lblFhyo2_1Kingaku19x2"
        Me.lblFhyo2_1Kingaku19x2.Size = New System.Drawing.Size(73, 20)
        Me.lblFhyo2_1Kingaku19x2.TabIndex = 623
        Me.lblFhyo2_1Kingaku19x2.Text = "の税額"
        Infragistics_Win_Appearance721.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku19x1.Appearance = Infragistics_Win_Appearance721
        Me.lblFhyo2_1Kingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku19x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku19x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku19x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku19x1.Location = New System.Drawing.Point(99, 781)
        Me.lblFhyo2_1Kingaku19x1.Name = "lblFhyo2_1Kingaku19x1"
        Me.lblFhyo2_1Kingaku19x1.Size = New System.Drawing.Size(248, 20)
        Me.lblFhyo2_1Kingaku19x1.TabIndex = 609
        Me.lblFhyo2_1Kingaku19x1.Text = "個別対応方式により控除する課税仕入れ等"
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 698)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine45.TabIndex = 905
        Me.JalnorexLine45.TabStop = False
        Infragistics_Win_Appearance722.TextHAlignAsString = "Center"
        Infragistics_Win_Appearance722.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku20No.Appearance = Infragistics_Win_Appearance722
        Me.lblFhyo2_1Kingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku20No.Location = New System.Drawing.Point(348, 822)
        Me.lblFhyo2_1Kingaku20No.Name = "lblFhyo2_1Kingaku20No"
        Me.lblFhyo2_1Kingaku20No.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku20No.TabIndex = 98
        Me.lblFhyo2_1Kingaku20No.Text = "⑳"
        Infragistics_Win_Appearance723.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku20x2.Appearance = Infragistics_Win_Appearance723
        Me.lblFhyo2_1Kingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku20x2.JustifyPaddingLeft = 10
        Me.lblFhyo2_1Kingaku20x2.JustifyPaddingRight = 10
        Me.lblFhyo2_1Kingaku20x2.Location = New System.Drawing.Point(65, 842)
        Me.lblFhyo2_1Kingaku20x2.Name = "lblFhyo2_1Kingaku20x2"
        Me.lblFhyo2_1Kingaku20x2.Size = New System.Drawing.Size(141, 20)
        Me.lblFhyo2_1Kingaku20x2.TabIndex = 622
        Me.lblFhyo2_1Kingaku20x2.Text = "の税額"
        Infragistics_Win_Appearance724.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku20x1.Appearance = Infragistics_Win_Appearance724
        Me.lblFhyo2_1Kingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku20x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku20x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku20x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku20x1.Location = New System.Drawing.Point(65, 822)
        Me.lblFhyo2_1Kingaku20x1.Name = "lblFhyo2_1Kingaku20x1"
        Me.lblFhyo2_1Kingaku20x1.Size = New System.Drawing.Size(282, 20)
        Me.lblFhyo2_1Kingaku20x1.TabIndex = 615
        Me.lblFhyo2_1Kingaku20x1.Text = "一括比例配分方式により控除する課税仕入れ等"
        Infragistics_Win_Appearance725.TextHAlignAsString = "Right"
        Infragistics_Win_Appearance725.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku20x3.Appearance = Infragistics_Win_Appearance725
        Me.lblFhyo2_1Kingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku20x3.Location = New System.Drawing.Point(206, 842)
        Me.lblFhyo2_1Kingaku20x3.Name = "lblFhyo2_1Kingaku20x3"
        Me.lblFhyo2_1Kingaku20x3.Size = New System.Drawing.Size(141, 20)
        Me.lblFhyo2_1Kingaku20x3.TabIndex = 616
        Me.lblFhyo2_1Kingaku20x3.Text = "（⑮Ｘ④／⑦）"
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine43.Location = New System.Drawing.Point(98, 739)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(269, 1)
        Me.JalnorexLine43.TabIndex = 903
        Me.JalnorexLine43.TabStop = False
        Me.lblKojogakuThosei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogakuThosei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojogakuThosei2.IsVertical = True
        Me.lblKojogakuThosei2.Location = New System.Drawing.Point(17, 864)
        Me.lblKojogakuThosei2.Name = "lblKojogakuThosei2"
        Me.lblKojogakuThosei2.Size = New System.Drawing.Size(15, 121)
        Me.lblKojogakuThosei2.TabIndex = 902
        Me.lblKojogakuThosei2.TabStop = False
        Me.lblKojogakuThosei2.Text = "の　　調　　整"
        Me.lblKojogakuThosei2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblKojogakuThosei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojogakuThosei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojogakuThosei1.IsVertical = True
        Me.lblKojogakuThosei1.Location = New System.Drawing.Point(1, 864)
        Me.lblKojogakuThosei1.Name = "lblKojogakuThosei1"
        Me.lblKojogakuThosei1.Size = New System.Drawing.Size(15, 121)
        Me.lblKojogakuThosei1.TabIndex = 901
        Me.lblKojogakuThosei1.TabStop = False
        Me.lblKojogakuThosei1.Text = "控　除　税　額"
        Me.lblKojogakuThosei1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Infragistics_Win_Appearance726.TextHAlignAsString = "Center"
        Infragistics_Win_Appearance726.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku21No1.Appearance = Infragistics_Win_Appearance726
        Me.lblFhyo2_1Kingaku21No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku21No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!)
        Me.lblFhyo2_1Kingaku21No1.Location = New System.Drawing.Point(348, 863)
        Me.lblFhyo2_1Kingaku21No1.Name = "lblFhyo2_1Kingaku21No1"
        Me.lblFhyo2_1Kingaku21No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku21No1.TabIndex = 108
        Me.lblFhyo2_1Kingaku21No1.Text = "21"
        Infragistics_Win_Appearance727.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku21x2.Appearance = Infragistics_Win_Appearance727
        Me.lblFhyo2_1Kingaku21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku21x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku21x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku21x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku21x2.Location = New System.Drawing.Point(35, 883)
        Me.lblFhyo2_1Kingaku21x2.Name = "lblFhyo2_1Kingaku21x2"
        Me.lblFhyo2_1Kingaku21x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku21x2.TabIndex = 579
        Me.lblFhyo2_1Kingaku21x2.Text = "消費税額の調整（加算又は減算）額"
        Infragistics_Win_Appearance728.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku21x1.Appearance = Infragistics_Win_Appearance728
        Me.lblFhyo2_1Kingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku21x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku21x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku21x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku21x1.Location = New System.Drawing.Point(35, 863)
        Me.lblFhyo2_1Kingaku21x1.Name = "lblFhyo2_1Kingaku21x1"
        Me.lblFhyo2_1Kingaku21x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku21x1.TabIndex = 578
        Me.lblFhyo2_1Kingaku21x1.Text = "課税売上割合変動時の調整対象固定資産に係る"
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine36.Location = New System.Drawing.Point(98, 780)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(269, 1)
        Me.JalnorexLine36.TabIndex = 899
        Me.JalnorexLine36.TabStop = False
        Infragistics_Win_Appearance729.TextHAlignAsString = "Center"
        Infragistics_Win_Appearance729.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku22No1.Appearance = Infragistics_Win_Appearance729
        Me.lblFhyo2_1Kingaku22No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku22No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku22No1.Location = New System.Drawing.Point(348, 904)
        Me.lblFhyo2_1Kingaku22No1.Name = "lblFhyo2_1Kingaku22No1"
        Me.lblFhyo2_1Kingaku22No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku22No1.TabIndex = 110
        Me.lblFhyo2_1Kingaku22No1.Text = "22"
        Infragistics_Win_Appearance730.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku22x2.Appearance = Infragistics_Win_Appearance730
        Me.lblFhyo2_1Kingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku22x2.JustifyFull = True
        Me.lblFhyo2_1Kingaku22x2.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku22x2.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku22x2.Location = New System.Drawing.Point(35, 924)
        Me.lblFhyo2_1Kingaku22x2.Name = "lblFhyo2_1Kingaku22x2"
        Me.lblFhyo2_1Kingaku22x2.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku22x2.TabIndex = 575
        Me.lblFhyo2_1Kingaku22x2.Text = "用）に転用した場合の調整（加算又は減算）額"
        Infragistics_Win_Appearance731.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku22x1.Appearance = Infragistics_Win_Appearance731
        Me.lblFhyo2_1Kingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku22x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku22x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku22x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku22x1.Location = New System.Drawing.Point(35, 904)
        Me.lblFhyo2_1Kingaku22x1.Name = "lblFhyo2_1Kingaku22x1"
        Me.lblFhyo2_1Kingaku22x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku22x1.TabIndex = 574
        Me.lblFhyo2_1Kingaku22x1.Text = "調整対象固定資産を課税業務用（非課税業務"
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine25.Location = New System.Drawing.Point(65, 821)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(302, 1)
        Me.JalnorexLine25.TabIndex = 898
        Me.JalnorexLine25.TabStop = False
        Me.lblSasihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihiki.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSasihiki.IsVertical = True
        Me.lblSasihiki.Location = New System.Drawing.Point(10, 986)
        Me.lblSasihiki.Name = "lblSasihiki"
        Me.lblSasihiki.Size = New System.Drawing.Size(15, 81)
        Me.lblSasihiki.TabIndex = 897
        Me.lblSasihiki.TabStop = False
        Me.lblSasihiki.Text = "差引"
        Me.lblSasihiki.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Infragistics_Win_Appearance732.TextHAlignAsString = "Center"
        Infragistics_Win_Appearance732.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku24No1.Appearance = Infragistics_Win_Appearance732
        Me.lblFhyo2_1Kingaku24No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku24No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku24No1.Location = New System.Drawing.Point(348, 986)
        Me.lblFhyo2_1Kingaku24No1.Name = "lblFhyo2_1Kingaku24No1"
        Me.lblFhyo2_1Kingaku24No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku24No1.TabIndex = 112
        Me.lblFhyo2_1Kingaku24No1.Text = "24"
        Infragistics_Win_Appearance733.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku24x4.Appearance = Infragistics_Win_Appearance733
        Me.lblFhyo2_1Kingaku24x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku24x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku24x4.JustifyFull = True
        Me.lblFhyo2_1Kingaku24x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku24x4.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku24x4.Location = New System.Drawing.Point(35, 1009)
        Me.lblFhyo2_1Kingaku24x4.Name = "lblFhyo2_1Kingaku24x4"
        Me.lblFhyo2_1Kingaku24x4.Size = New System.Drawing.Size(140, 20)
        Me.lblFhyo2_1Kingaku24x4.TabIndex = 569
        Me.lblFhyo2_1Kingaku24x4.Text = "（⑯、⑲又は⑳の金額）"
        Infragistics_Win_Appearance734.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku24x1.Appearance = Infragistics_Win_Appearance734
        Me.lblFhyo2_1Kingaku24x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku24x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku24x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku24x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku24x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku24x1.Location = New System.Drawing.Point(35, 986)
        Me.lblFhyo2_1Kingaku24x1.Name = "lblFhyo2_1Kingaku24x1"
        Me.lblFhyo2_1Kingaku24x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku24x1.TabIndex = 103
        Me.lblFhyo2_1Kingaku24x1.Text = "控除対象仕入税額"
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 862)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine34.TabIndex = 895
        Me.JalnorexLine34.TabStop = False
        Infragistics_Win_Appearance735.TextVAlignAsString = "Bottom"
        Me.lblFhyo2_1Kingaku25x1.Appearance = Infragistics_Win_Appearance735
        Me.lblFhyo2_1Kingaku25x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku25x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku25x1.JustifyFull = True
        Me.lblFhyo2_1Kingaku25x1.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku25x1.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku25x1.Location = New System.Drawing.Point(35, 1027)
        Me.lblFhyo2_1Kingaku25x1.Name = "lblFhyo2_1Kingaku25x1"
        Me.lblFhyo2_1Kingaku25x1.Size = New System.Drawing.Size(312, 20)
        Me.lblFhyo2_1Kingaku25x1.TabIndex = 571
        Me.lblFhyo2_1Kingaku25x1.Text = "控除過大調整税額"
        Infragistics_Win_Appearance736.TextVAlignAsString = "Top"
        Me.lblFhyo2_1Kingaku25x4.Appearance = Infragistics_Win_Appearance736
        Me.lblFhyo2_1Kingaku25x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku25x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku25x4.JustifyFull = True
        Me.lblFhyo2_1Kingaku25x4.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku25x4.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku25x4.Location = New System.Drawing.Point(35, 1049)
        Me.lblFhyo2_1Kingaku25x4.Name = "lblFhyo2_1Kingaku25x4"
        Me.lblFhyo2_1Kingaku25x4.Size = New System.Drawing.Size(140, 20)
        Me.lblFhyo2_1Kingaku25x4.TabIndex = 573
        Me.lblFhyo2_1Kingaku25x4.Text = "（⑯、⑲又は⑳の金額）"
        Me.lblFhyo2_1Kingaku25No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku25No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku25No2.IsEllipse = True
        Me.lblFhyo2_1Kingaku25No2.Location = New System.Drawing.Point(351, 1041)
        Me.lblFhyo2_1Kingaku25No2.Name = "lblFhyo2_1Kingaku25No2"
        Me.lblFhyo2_1Kingaku25No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku25No2.TabIndex = 119
        Me.lblFhyo2_1Kingaku25No2.TabStop = False
        Me.lblFhyo2_1Kingaku25No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Infragistics_Win_Appearance737.TextHAlignAsString = "Center"
        Infragistics_Win_Appearance737.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku25No1.Appearance = Infragistics_Win_Appearance737
        Me.lblFhyo2_1Kingaku25No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku25No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku25No1.Location = New System.Drawing.Point(348, 1027)
        Me.lblFhyo2_1Kingaku25No1.Name = "lblFhyo2_1Kingaku25No1"
        Me.lblFhyo2_1Kingaku25No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku25No1.TabIndex = 114
        Me.lblFhyo2_1Kingaku25No1.Text = "25"
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine26.Location = New System.Drawing.Point(34, 903)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(333, 1)
        Me.JalnorexLine26.TabIndex = 894
        Me.JalnorexLine26.TabStop = False
        Me.lblFhyo2_1Kingaku26No2.BackColor = System.Drawing.SystemColors.Control
        Me.lblFhyo2_1Kingaku26No2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo2_1Kingaku26No2.IsEllipse = True
        Me.lblFhyo2_1Kingaku26No2.Location = New System.Drawing.Point(351, 1082)
        Me.lblFhyo2_1Kingaku26No2.Name = "lblFhyo2_1Kingaku26No2"
        Me.lblFhyo2_1Kingaku26No2.Size = New System.Drawing.Size(12, 12)
        Me.lblFhyo2_1Kingaku26No2.TabIndex = 120
        Me.lblFhyo2_1Kingaku26No2.TabStop = False
        Me.lblFhyo2_1Kingaku26No2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Infragistics_Win_Appearance738.TextHAlignAsString = "Center"
        Infragistics_Win_Appearance738.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku26No1.Appearance = Infragistics_Win_Appearance738
        Me.lblFhyo2_1Kingaku26No1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku26No1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku26No1.Location = New System.Drawing.Point(348, 1068)
        Me.lblFhyo2_1Kingaku26No1.Name = "lblFhyo2_1Kingaku26No1"
        Me.lblFhyo2_1Kingaku26No1.Size = New System.Drawing.Size(19, 40)
        Me.lblFhyo2_1Kingaku26No1.TabIndex = 116
        Me.lblFhyo2_1Kingaku26No1.Text = "26"
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 985)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(367, 1)
        Me.JalnorexLine39.TabIndex = 891
        Me.JalnorexLine39.TabStop = False
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 1106)
        Me.JalnorexLine42.TabIndex = 606
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine50.TabIndex = 608
        Me.JalnorexLine50.TabStop = False
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thin
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 1108)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine51.TabIndex = 609
        Me.JalnorexLine51.TabStop = False
        Infragistics_Win_Appearance739.TextHAlignAsString = "Center"
        Me.lblKazeiWari2.Appearance = Infragistics_Win_Appearance739
        Me.lblKazeiWari2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiWari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari2.Location = New System.Drawing.Point(46, 734)
        Me.lblKazeiWari2.Name = "lblKazeiWari2"
        Me.lblKazeiWari2.Size = New System.Drawing.Size(18, 115)
        Me.lblKazeiWari2.TabIndex = 625
        Me.lblKazeiWari2.Text = "95％未満の場合"
        Infragistics_Win_Appearance740.TextHAlignAsString = "Center"
        Me.lblKazeiWari1.Appearance = Infragistics_Win_Appearance740
        Me.lblKazeiWari1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiWari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiWari1.Location = New System.Drawing.Point(31, 734)
        Me.lblKazeiWari1.Name = "lblKazeiWari1"
        Me.lblKazeiWari1.Size = New System.Drawing.Size(18, 114)
        Me.lblKazeiWari1.TabIndex = 624
        Me.lblKazeiWari1.Text = "課税売上割合が"
        Infragistics_Win_Appearance741.TextHAlignAsString = "Center"
        Me.lblKazeiUriage2.Appearance = Infragistics_Win_Appearance741
        Me.lblKazeiUriage2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage2.Location = New System.Drawing.Point(16, 734)
        Me.lblKazeiUriage2.Name = "lblKazeiUriage2"
        Me.lblKazeiUriage2.Size = New System.Drawing.Size(18, 99)
        Me.lblKazeiUriage2.TabIndex = 619
        Me.lblKazeiUriage2.Text = "5億円超又は"
        Infragistics_Win_Appearance742.TextHAlignAsString = "Center"
        Me.lblKazeiUriage1.Appearance = Infragistics_Win_Appearance742
        Me.lblKazeiUriage1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage1.Location = New System.Drawing.Point(2, 734)
        Me.lblKazeiUriage1.Name = "lblKazeiUriage1"
        Me.lblKazeiUriage1.Size = New System.Drawing.Size(18, 98)
        Me.lblKazeiUriage1.TabIndex = 618
        Me.lblKazeiUriage1.Text = "課税売上高が"
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine40.Location = New System.Drawing.Point(367, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 1110)
        Me.JalnorexLine40.TabIndex = 892
        Me.JalnorexLine40.TabStop = False
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine60.Location = New System.Drawing.Point(34, 206)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine60.TabIndex = 924
        Me.JalnorexLine60.TabStop = False
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine65.Location = New System.Drawing.Point(34, 40)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 126)
        Me.JalnorexLine65.TabIndex = 930
        Me.JalnorexLine65.TabStop = False
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine44.Location = New System.Drawing.Point(64, 699)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine44.TabIndex = 904
        Me.JalnorexLine44.TabStop = False
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine37.Location = New System.Drawing.Point(34, 863)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine37.TabIndex = 900
        Me.JalnorexLine37.TabStop = False
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine41.Location = New System.Drawing.Point(347, 40)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 1070)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        Infragistics_Win_Appearance743.TextVAlignAsString = "Middle"
        Me.lblFhyo2_1Kingaku12.Appearance = Infragistics_Win_Appearance743
        Me.lblFhyo2_1Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2_1Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2_1Kingaku12.JustifyFull = True
        Me.lblFhyo2_1Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo2_1Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo2_1Kingaku12.Location = New System.Drawing.Point(35, 494)
        Me.lblFhyo2_1Kingaku12.Name = "lblFhyo2_1Kingaku12"
        Me.lblFhyo2_1Kingaku12.Size = New System.Drawing.Size(312, 40)
        Me.lblFhyo2_1Kingaku12.TabIndex = 943
        Me.lblFhyo2_1Kingaku12.Text = "特定課税仕入れに係る消費税額"
    End Sub

#End Region

    Friend WithEvents JalnorexLine48 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku19No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku19x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku19x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku19x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine45 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku20No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku20x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku20x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku20x3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine43 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKojogakuThosei2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKojogakuThosei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku21No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku21x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku21x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine36 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku22No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku22x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku22x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblSasihiki As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku24No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku24x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku24x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine34 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku25x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku25x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku25No2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku25No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku26No2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku26No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine39 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKazeiWari2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiWari1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriage2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriage1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine40 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

End Class
