Partial Class frmShzKazeiTorihikiJ
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    ''' <summary>
    ''' このメソッドはデザイナでの編集をサポートするために必要です。
    ''' コード エディタでこのメソッドの内容を変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKeihiTotal
        '
        Me.lblKeihiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeihiTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeihiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihiTotal.Location = New System.Drawing.Point(35, 757)
        Me.lblKeihiTotal.Name = "lblKeihiTotal"
        Me.lblKeihiTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeihiTotal.Size = New System.Drawing.Size(150, 25)
        Me.lblKeihiTotal.TabIndex = 1009
        Me.lblKeihiTotal.Text = "計"
        '
        'RowNumberLabel32
        '
        Me.RowNumberLabel32.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel32.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel32.IsEllipse = True
        Me.RowNumberLabel32.Location = New System.Drawing.Point(194, 762)
        Me.RowNumberLabel32.Name = "lblNo32"
        Me.RowNumberLabel32.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel32.TabIndex = 1003
        Me.RowNumberLabel32.TabStop = False
        Me.RowNumberLabel32.Text = "32"
        Me.RowNumberLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel31
        '
        Me.RowNumberLabel31.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel31.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel31.IsEllipse = True
        Me.RowNumberLabel31.Location = New System.Drawing.Point(194, 738)
        Me.RowNumberLabel31.Name = "lblNo31"
        Me.RowNumberLabel31.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel31.TabIndex = 1002
        Me.RowNumberLabel31.TabStop = False
        Me.RowNumberLabel31.Text = "31"
        Me.RowNumberLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line1_1or4
        Me.JalnorexLine51.Location = New System.Drawing.Point(184, 733)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine51.TabIndex = 1007
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line1_1or4
        Me.JalnorexLine52.Location = New System.Drawing.Point(184, 757)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine52.TabIndex = 1006
        Me.JalnorexLine52.TabStop = False
        '
        'RowNumberLabel24
        '
        Me.RowNumberLabel24.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel24.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel24.IsEllipse = True
        Me.RowNumberLabel24.Location = New System.Drawing.Point(195, 572)
        Me.RowNumberLabel24.Name = "lblNo24"
        Me.RowNumberLabel24.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel24.TabIndex = 971
        Me.RowNumberLabel24.TabStop = False
        Me.RowNumberLabel24.Text = "24"
        Me.RowNumberLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel30
        '
        Me.RowNumberLabel30.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel30.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel30.IsEllipse = True
        Me.RowNumberLabel30.Location = New System.Drawing.Point(194, 714)
        Me.RowNumberLabel30.Name = "lblNo30"
        Me.RowNumberLabel30.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel30.TabIndex = 989
        Me.RowNumberLabel30.TabStop = False
        Me.RowNumberLabel30.Text = "30"
        Me.RowNumberLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel29
        '
        Me.RowNumberLabel29.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel29.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel29.IsEllipse = True
        Me.RowNumberLabel29.Location = New System.Drawing.Point(194, 691)
        Me.RowNumberLabel29.Name = "lblNo29"
        Me.RowNumberLabel29.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel29.TabIndex = 986
        Me.RowNumberLabel29.TabStop = False
        Me.RowNumberLabel29.Text = "29"
        Me.RowNumberLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel28
        '
        Me.RowNumberLabel28.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel28.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel28.IsEllipse = True
        Me.RowNumberLabel28.Location = New System.Drawing.Point(194, 666)
        Me.RowNumberLabel28.Name = "lblNo28"
        Me.RowNumberLabel28.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel28.TabIndex = 983
        Me.RowNumberLabel28.TabStop = False
        Me.RowNumberLabel28.Text = "28"
        Me.RowNumberLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel27
        '
        Me.RowNumberLabel27.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel27.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel27.IsEllipse = True
        Me.RowNumberLabel27.Location = New System.Drawing.Point(194, 644)
        Me.RowNumberLabel27.Name = "lblNo27"
        Me.RowNumberLabel27.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel27.TabIndex = 980
        Me.RowNumberLabel27.TabStop = False
        Me.RowNumberLabel27.Text = "27"
        Me.RowNumberLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel26
        '
        Me.RowNumberLabel26.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel26.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel26.IsEllipse = True
        Me.RowNumberLabel26.Location = New System.Drawing.Point(194, 619)
        Me.RowNumberLabel26.Name = "lblNo26"
        Me.RowNumberLabel26.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel26.TabIndex = 977
        Me.RowNumberLabel26.TabStop = False
        Me.RowNumberLabel26.Text = "26"
        Me.RowNumberLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel25
        '
        Me.RowNumberLabel25.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel25.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel25.IsEllipse = True
        Me.RowNumberLabel25.Location = New System.Drawing.Point(194, 595)
        Me.RowNumberLabel25.Name = "lblNo25"
        Me.RowNumberLabel25.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel25.TabIndex = 974
        Me.RowNumberLabel25.TabStop = False
        Me.RowNumberLabel25.Text = "25"
        Me.RowNumberLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel23
        '
        Me.RowNumberLabel23.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel23.IsEllipse = True
        Me.RowNumberLabel23.Location = New System.Drawing.Point(195, 547)
        Me.RowNumberLabel23.Name = "lblNo23"
        Me.RowNumberLabel23.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel23.TabIndex = 968
        Me.RowNumberLabel23.TabStop = False
        Me.RowNumberLabel23.Text = "23"
        Me.RowNumberLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel22
        '
        Me.RowNumberLabel22.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel22.IsEllipse = True
        Me.RowNumberLabel22.Location = New System.Drawing.Point(194, 523)
        Me.RowNumberLabel22.Name = "lblNo22"
        Me.RowNumberLabel22.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel22.TabIndex = 965
        Me.RowNumberLabel22.TabStop = False
        Me.RowNumberLabel22.Text = "22"
        Me.RowNumberLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumberLabel20
        '
        Appearance89.BorderColor = System.Drawing.Color.Black
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.RowNumberLabel20.Appearance = Appearance89
        Me.RowNumberLabel20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel20.Location = New System.Drawing.Point(184, 469)
        Me.RowNumberLabel20.Name = "lblNo20"
        Me.RowNumberLabel20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel20.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel20.TabIndex = 960
        Me.RowNumberLabel20.Text = "⑳"
        '
        'RowNumberLabel19
        '
        Appearance90.BorderColor = System.Drawing.Color.Black
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.RowNumberLabel19.Appearance = Appearance90
        Me.RowNumberLabel19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel19.Location = New System.Drawing.Point(184, 445)
        Me.RowNumberLabel19.Name = "lblNo19"
        Me.RowNumberLabel19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel19.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel19.TabIndex = 958
        Me.RowNumberLabel19.Text = "⑲"
        '
        'RowNumberLabel18
        '
        Appearance91.BorderColor = System.Drawing.Color.Black
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.RowNumberLabel18.Appearance = Appearance91
        Me.RowNumberLabel18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel18.Location = New System.Drawing.Point(184, 421)
        Me.RowNumberLabel18.Name = "lblNo18"
        Me.RowNumberLabel18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel18.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel18.TabIndex = 951
        Me.RowNumberLabel18.Text = "⑱"
        '
        'RowNumberLabel17
        '
        Appearance92.BorderColor = System.Drawing.Color.Black
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.RowNumberLabel17.Appearance = Appearance92
        Me.RowNumberLabel17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel17.Location = New System.Drawing.Point(184, 397)
        Me.RowNumberLabel17.Name = "lblNo17"
        Me.RowNumberLabel17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel17.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel17.TabIndex = 956
        Me.RowNumberLabel17.Text = "⑰"
        '
        'RowNumberLabel16
        '
        Appearance93.BorderColor = System.Drawing.Color.Black
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.RowNumberLabel16.Appearance = Appearance93
        Me.RowNumberLabel16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel16.Location = New System.Drawing.Point(184, 373)
        Me.RowNumberLabel16.Name = "lblNo16"
        Me.RowNumberLabel16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel16.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel16.TabIndex = 954
        Me.RowNumberLabel16.Text = "⑯"
        '
        'RowNumberLabel15
        '
        Appearance94.BorderColor = System.Drawing.Color.Black
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.RowNumberLabel15.Appearance = Appearance94
        Me.RowNumberLabel15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel15.Location = New System.Drawing.Point(184, 349)
        Me.RowNumberLabel15.Name = "lblNo15"
        Me.RowNumberLabel15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel15.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel15.TabIndex = 952
        Me.RowNumberLabel15.Text = "⑮"
        '
        'RowNumberLabel14
        '
        Appearance95.BorderColor = System.Drawing.Color.Black
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.RowNumberLabel14.Appearance = Appearance95
        Me.RowNumberLabel14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel14.Location = New System.Drawing.Point(184, 325)
        Me.RowNumberLabel14.Name = "lblNo14"
        Me.RowNumberLabel14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel14.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel14.TabIndex = 947
        Me.RowNumberLabel14.Text = "⑭"
        '
        'RowNumberLabel13
        '
        Appearance96.BorderColor = System.Drawing.Color.Black
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.RowNumberLabel13.Appearance = Appearance96
        Me.RowNumberLabel13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel13.Location = New System.Drawing.Point(184, 301)
        Me.RowNumberLabel13.Name = "lblNo13"
        Me.RowNumberLabel13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel13.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel13.TabIndex = 946
        Me.RowNumberLabel13.Text = "⑬"
        '
        'RowNumberLabel12
        '
        Appearance97.BorderColor = System.Drawing.Color.Black
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.RowNumberLabel12.Appearance = Appearance97
        Me.RowNumberLabel12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel12.Location = New System.Drawing.Point(184, 277)
        Me.RowNumberLabel12.Name = "lblNo12"
        Me.RowNumberLabel12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel12.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel12.TabIndex = 944
        Me.RowNumberLabel12.Text = "⑫"
        '
        'RowNumberLabel11
        '
        Appearance98.BorderColor = System.Drawing.Color.Black
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.RowNumberLabel11.Appearance = Appearance98
        Me.RowNumberLabel11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel11.Location = New System.Drawing.Point(184, 253)
        Me.RowNumberLabel11.Name = "lblNo11"
        Me.RowNumberLabel11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel11.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel11.TabIndex = 938
        Me.RowNumberLabel11.Text = "⑪"
        '
        'RowNumberLabel10
        '
        Appearance99.BorderColor = System.Drawing.Color.Black
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.RowNumberLabel10.Appearance = Appearance99
        Me.RowNumberLabel10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel10.Location = New System.Drawing.Point(184, 229)
        Me.RowNumberLabel10.Name = "lblNo10"
        Me.RowNumberLabel10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel10.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel10.TabIndex = 942
        Me.RowNumberLabel10.Text = "⑩"
        '
        'RowNumberLabel9
        '
        Appearance100.BorderColor = System.Drawing.Color.Black
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.RowNumberLabel9.Appearance = Appearance100
        Me.RowNumberLabel9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel9.Location = New System.Drawing.Point(184, 205)
        Me.RowNumberLabel9.Name = "lblNo9"
        Me.RowNumberLabel9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel9.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel9.TabIndex = 940
        Me.RowNumberLabel9.Text = "⑨"
        '
        'RowNumberLabel8
        '
        Appearance101.BorderColor = System.Drawing.Color.Black
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.RowNumberLabel8.Appearance = Appearance101
        Me.RowNumberLabel8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RowNumberLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.RowNumberLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel8.Location = New System.Drawing.Point(184, 181)
        Me.RowNumberLabel8.Name = "lblNo8"
        Me.RowNumberLabel8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RowNumberLabel8.Size = New System.Drawing.Size(34, 25)
        Me.RowNumberLabel8.TabIndex = 938
        Me.RowNumberLabel8.Text = "⑧"
        '
        'ExpenseLabel
        '
        Appearance102.BorderColor = System.Drawing.Color.Black
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.ExpenseLabel.Appearance = Appearance102
        Me.ExpenseLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ExpenseLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ExpenseLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ExpenseLabel.Location = New System.Drawing.Point(4, 181)
        Me.ExpenseLabel.Name = "lblKeihi"
        Me.ExpenseLabel.Size = New System.Drawing.Size(32, 601)
        Me.ExpenseLabel.TabIndex = 922
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line1_1or2
        Me.JalnorexLine36.Location = New System.Drawing.Point(544, 159)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine36.TabIndex = 918
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line1_1or2
        Me.JalnorexLine35.Location = New System.Drawing.Point(381, 159)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine35.TabIndex = 917
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line1_1or2
        Me.JalnorexLine34.Location = New System.Drawing.Point(544, 135)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine34.TabIndex = 916
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line1_1or2
        Me.JalnorexLine33.Location = New System.Drawing.Point(381, 135)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine33.TabIndex = 915
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line1_1or2
        Me.JalnorexLine32.Location = New System.Drawing.Point(381, 112)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine32.TabIndex = 914
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Line1_1or2
        Me.JalnorexLine27.Location = New System.Drawing.Point(382, 40)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine27.TabIndex = 895
        Me.JalnorexLine27.TabStop = False
        '
        'txtSasihikiKingaku1A
        '
        Me.txtSasihikiKingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiKingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSasihikiKingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceByZero
        Me.txtSasihikiKingaku1A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiKingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiKingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.ViewRight, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiKingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikiKingaku1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiKingaku1A.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSasihikiKingaku1A.Location = New System.Drawing.Point(219, 159)
        Me.txtSasihikiKingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSasihikiKingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSasihikiKingaku1A.Name = "txtSasihikiKingaku1A"
        Me.txtSasihikiKingaku1A.ReadOnly = True
        Me.txtSasihikiKingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikiKingaku1A.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikiKingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.ViewRight, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiKingaku1A.TabIndex = 910
        Me.txtSasihikiKingaku1A.TabStop = False
        Me.txtSasihikiKingaku1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikiKingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikiKingaku1A.Value = Nothing
        '
        'txtSasihikiGenkaA
        '
        Me.txtSasihikiGenkaA.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiGenkaA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSasihikiGenkaA.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceByZero
        Me.txtSasihikiGenkaA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSasihikiGenkaA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiGenkaA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.ViewRight, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiGenkaA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSasihikiGenkaA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSasihikiGenkaA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSasihikiGenkaA.Location = New System.Drawing.Point(219, 135)
        Me.txtSasihikiGenkaA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSasihikiGenkaA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtSasihikiGenkaA.Name = "txtSasihikiGenkaA"
        Me.txtSasihikiGenkaA.ReadOnly = True
        Me.txtSasihikiGenkaA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSasihikiGenkaA.Size = New System.Drawing.Size(160, 21)
        Me.txtSasihikiGenkaA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.ViewRight, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtSasihikiGenkaA.TabIndex = 909
        Me.txtSasihikiGenkaA.TabStop = False
        Me.txtSasihikiGenkaA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSasihikiGenkaA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSasihikiGenkaA.Value = Nothing
        '
        'txtKimatsuTanaA
        '
        Me.txtKimatsuTanaA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuTanaA.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceByZero
        Me.txtKimatsuTanaA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKimatsuTanaA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.ViewRight, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuTanaA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuTanaA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKimatsuTanaA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKimatsuTanaA.Location = New System.Drawing.Point(219, 111)
        Me.txtKimatsuTanaA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKimatsuTanaA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKimatsuTanaA.Name = "txtKimatsuTanaA"
        Me.txtKimatsuTanaA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuTanaA.Size = New System.Drawing.Size(160, 21)
        Me.txtKimatsuTanaA.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.ViewRight, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuTanaA.TabIndex = 6
        Me.txtKimatsuTanaA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKimatsuTanaA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuTanaA.Value = Nothing
        '
        'txtUriageGenkaShoKeiA
        '
        Me.txtUriageGenkaShoKeiA.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageGenkaShoKeiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageGenkaShoKeiA.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceByZero
        Me.txtUriageGenkaShoKeiA.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageGenkaShoKeiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriageGenkaShoKeiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.ViewRight, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageGenkaShoKeiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageGenkaShoKeiA.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriageGenkaShoKeiA.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtUriageGenkaShoKeiA.Location = New System.Drawing.Point(219, 87)
        Me.txtUriageGenkaShoKeiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtUriageGenkaShoKeiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtUriageGenkaShoKeiA.Name = "txtUriageGenkaShoKeiA"
        Me.txtUriageGenkaShoKeiA.ReadOnly = True
    End Sub

End Class
