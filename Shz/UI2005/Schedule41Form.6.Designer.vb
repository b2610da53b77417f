Partial Public Class frmShz10PerFuhyo41
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''InitializeComponent() の Part 7
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Me.JalnorexLine22.TabStop = False
        '
        'lblFhyo4_1Kingaku10No
        '
        Dim Appearance654 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance654.TextHAlignAsString = "Center"
        Appearance654.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku10No.Appearance = Appearance654
        Me.lblFhyo4_1Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku10No.Location = New System.Drawing.Point(158, 432)
        Me.lblFhyo4_1Kingaku10No.Name = "lblFhyo4_1Kingaku10No"
        Me.lblFhyo4_1Kingaku10No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku10No.TabIndex = 103
        Me.lblFhyo4_1Kingaku10No.Text = "⑩"
        '
        'lblFhyo4_1Kingaku10x2
        '
        Dim Appearance655 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance655.TextHAlignAsString = "Center"
        Appearance655.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku10x2.Appearance = Appearance655
        Me.lblFhyo4_1Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku10x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku10x2.Location = New System.Drawing.Point(2, 452)
        Me.lblFhyo4_1Kingaku10x2.Name = "lblFhyo4_1Kingaku10x2"
        Me.lblFhyo4_1Kingaku10x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku10x2.TabIndex = 102
        Me.lblFhyo4_1Kingaku10x2.Text = "（⑨－⑧）"
        '
        'lblFhyo4_1Kingaku10x1
        '
        Dim Appearance656 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance656.TextHAlignAsString = "Center"
        Appearance656.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku10x1.Appearance = Appearance656
        Me.lblFhyo4_1Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku10x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku10x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku10x1.Location = New System.Drawing.Point(2, 432)
        Me.lblFhyo4_1Kingaku10x1.Name = "lblFhyo4_1Kingaku10x1"
        Me.lblFhyo4_1Kingaku10x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku10x1.TabIndex = 101
        Me.lblFhyo4_1Kingaku10x1.Text = "合計差引税額"
        '
        'lblFhyo4_1Kingaku9No
        '
        Dim Appearance657 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance657.TextHAlignAsString = "Center"
        Appearance657.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku9No.Appearance = Appearance657
        Me.lblFhyo4_1Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku9No.Location = New System.Drawing.Point(158, 390)
        Me.lblFhyo4_1Kingaku9No.Name = "lblFhyo4_1Kingaku9No"
        Me.lblFhyo4_1Kingaku9No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku9No.TabIndex = 100
        Me.lblFhyo4_1Kingaku9No.Text = "⑨"
        '
        'lblFhyo4_1Kingaku9x2
        '
        Dim Appearance658 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance658.TextHAlignAsString = "Center"
        Appearance658.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku9x2.Appearance = Appearance658
        Me.lblFhyo4_1Kingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku9x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku9x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku9x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku9x2.Location = New System.Drawing.Point(2, 410)
        Me.lblFhyo4_1Kingaku9x2.Name = "lblFhyo4_1Kingaku9x2"
        Me.lblFhyo4_1Kingaku9x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku9x2.TabIndex = 99
        Me.lblFhyo4_1Kingaku9x2.Text = "（②＋③－⑦）"
        '
        'lblFhyo4_1Kingaku9x1
        '
        Dim Appearance659 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance659.TextHAlignAsString = "Center"
        Appearance659.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku9x1.Appearance = Appearance659
        Me.lblFhyo4_1Kingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku9x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku9x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku9x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku9x1.Location = New System.Drawing.Point(2, 390)
        Me.lblFhyo4_1Kingaku9x1.Name = "lblFhyo4_1Kingaku9x1"
        Me.lblFhyo4_1Kingaku9x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku9x1.TabIndex = 98
        Me.lblFhyo4_1Kingaku9x1.Text = "差引税額"
        '
        'lblFhyo4_1Kingaku8No
        '
        Dim Appearance660 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance660.TextHAlignAsString = "Center"
        Appearance660.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku8No.Appearance = Appearance660
        Me.lblFhyo4_1Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku8No.Location = New System.Drawing.Point(158, 350)
        Me.lblFhyo4_1Kingaku8No.Name = "lblFhyo4_1Kingaku8No"
        Me.lblFhyo4_1Kingaku8No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku8No.TabIndex = 97
        Me.lblFhyo4_1Kingaku8No.Text = "⑧"
        '
        'lblFhyo4_1Kingaku8x2
        '
        Dim Appearance661 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance661.TextHAlignAsString = "Center"
        Appearance661.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku8x2.Appearance = Appearance661
        Me.lblFhyo4_1Kingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku8x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku8x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku8x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku8x2.Location = New System.Drawing.Point(2, 370)
        Me.lblFhyo4_1Kingaku8x2.Name = "lblFhyo4_1Kingaku8x2"
        Me.lblFhyo4_1Kingaku8x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku8x2.TabIndex = 96
        Me.lblFhyo4_1Kingaku8x2.Text = "（⑦－②－③）"
        '
        'lblFhyo4_1Kingaku8x1
        '
        Dim Appearance662 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance662.TextHAlignAsString = "Center"
        Appearance662.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku8x1.Appearance = Appearance662
        Me.lblFhyo4_1Kingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku8x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku8x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku8x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku8x1.Location = New System.Drawing.Point(2, 350)
        Me.lblFhyo4_1Kingaku8x1.Name = "lblFhyo4_1Kingaku8x1"
        Me.lblFhyo4_1Kingaku8x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku8x1.TabIndex = 95
        Me.lblFhyo4_1Kingaku8x1.Text = "控除不足還付税額"
        '
        'lblKojoZeigaku
        '
        Me.lblKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZeigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoZeigaku.IsVertical = True
        Me.lblKojoZeigaku.Location = New System.Drawing.Point(13, 186)
        Me.lblKojoZeigaku.Name = "lblKojoZeigaku"
        Me.lblKojoZeigaku.Size = New System.Drawing.Size(18, 163)
        Me.lblKojoZeigaku.TabIndex = 91
        Me.lblKojoZeigaku.TabStop = False
        Me.lblKojoZeigaku.Text = "控   除   税   額"
        Me.lblKojoZeigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFhyo4_1Kingaku7No
        '
        Dim Appearance663 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance663.TextHAlignAsString = "Center"
        Appearance663.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku7No.Appearance = Appearance663
        Me.lblFhyo4_1Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku7No.Location = New System.Drawing.Point(158, 308)
        Me.lblFhyo4_1Kingaku7No.Name = "lblFhyo4_1Kingaku7No"
        Me.lblFhyo4_1Kingaku7No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku7No.TabIndex = 90
        Me.lblFhyo4_1Kingaku7No.Text = "⑦"
        '
        'lblFhyo4_1Kingaku7x2
        '
        Dim Appearance664 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance664.TextHAlignAsString = "Center"
        Appearance664.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku7x2.Appearance = Appearance664
        Me.lblFhyo4_1Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku7x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku7x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku7x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku7x2.Location = New System.Drawing.Point(48, 328)
        Me.lblFhyo4_1Kingaku7x2.Name = "lblFhyo4_1Kingaku7x2"
        Me.lblFhyo4_1Kingaku7x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku7x2.TabIndex = 89
        Me.lblFhyo4_1Kingaku7x2.Text = "（④＋⑤＋⑥）"
        '
        'lblFhyo4_1Kingaku7x1
        '
        Dim Appearance665 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance665.TextHAlignAsString = "Center"
        Appearance665.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku7x1.Appearance = Appearance665
        Me.lblFhyo4_1Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku7x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku7x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku7x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku7x1.Location = New System.Drawing.Point(48, 308)
        Me.lblFhyo4_1Kingaku7x1.Name = "lblFhyo4_1Kingaku7x1"
        Me.lblFhyo4_1Kingaku7x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku7x1.TabIndex = 88
        Me.lblFhyo4_1Kingaku7x1.Text = "控除税額小計"
        '
        'lblFhyo4_1Kingaku6No
        '
        Dim Appearance666 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance666.TextHAlignAsString = "Center"
        Appearance666.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku6No.Appearance = Appearance666
        Me.lblFhyo4_1Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku6No.Location = New System.Drawing.Point(158, 268)
        Me.lblFhyo4_1Kingaku6No.Name = "lblFhyo4_1Kingaku6No"
        Me.lblFhyo4_1Kingaku6No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku6No.TabIndex = 87
        Me.lblFhyo4_1Kingaku6No.Text = "⑥"
        '
        'lblFhyo4_1Kingaku6x2
        '
        Dim Appearance667 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance667.TextHAlignAsString = "Center"
        Appearance667.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku6x2.Appearance = Appearance667
        Me.lblFhyo4_1Kingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku6x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku6x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku6x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku6x2.Location = New System.Drawing.Point(48, 288)
        Me.lblFhyo4_1Kingaku6x2.Name = "lblFhyo4_1Kingaku6x2"
        Me.lblFhyo4_1Kingaku6x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku6x2.TabIndex = 86
        Me.lblFhyo4_1Kingaku6x2.Text = "係る税額"
        '
        'lblFhyo4_1Kingaku6x1
        '
        Dim Appearance668 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance668.TextHAlignAsString = "Center"
        Appearance668.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku6x1.Appearance = Appearance668
        Me.lblFhyo4_1Kingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku6x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku6x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku6x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku6x1.Location = New System.Drawing.Point(48, 268)
        Me.lblFhyo4_1Kingaku6x1.Name = "lblFhyo4_1Kingaku6x1"
        Me.lblFhyo4_1Kingaku6x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku6x1.TabIndex = 85
        Me.lblFhyo4_1Kingaku6x1.Text = "貸倒れに"
        '
        'lblFhyo4_1Kingaku5No
        '
        Dim Appearance669 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance669.TextHAlignAsString = "Center"
        Appearance669.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku5No.Appearance = Appearance669
        Me.lblFhyo4_1Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku5No.Location = New System.Drawing.Point(158, 226)
        Me.lblFhyo4_1Kingaku5No.Name = "lblFhyo4_1Kingaku5No"
        Me.lblFhyo4_1Kingaku5No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku5No.TabIndex = 33
        Me.lblFhyo4_1Kingaku5No.Text = "⑤"
        '
        'lblFhyo4_1Kingaku5x2
        '
        Dim Appearance670 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance670.TextHAlignAsString = "Center"
        Appearance670.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku5x2.Appearance = Appearance670
        Me.lblFhyo4_1Kingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku5x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku5x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku5x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku5x2.Location = New System.Drawing.Point(48, 246)
        Me.lblFhyo4_1Kingaku5x2.Name = "lblFhyo4_1Kingaku5x2"
        Me.lblFhyo4_1Kingaku5x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku5x2.TabIndex = 83
        Me.lblFhyo4_1Kingaku5x2.Text = "に係る税額"
        '
        'lblFhyo4_1Kingaku5x1
        '
        Dim Appearance671 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance671.TextHAlignAsString = "Center"
        Appearance671.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku5x1.Appearance = Appearance671
        Me.lblFhyo4_1Kingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku5x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku5x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku5x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku5x1.Location = New System.Drawing.Point(48, 226)
        Me.lblFhyo4_1Kingaku5x1.Name = "lblFhyo4_1Kingaku5x1"
        Me.lblFhyo4_1Kingaku5x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku5x1.TabIndex = 82
        Me.lblFhyo4_1Kingaku5x1.Text = "返還等対価"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 348)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine18.TabIndex = 81
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(47, 266)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine16.TabIndex = 79
        Me.JalnorexLine16.TabStop = False
        '
        'lblFhyo4_1Kingaku4No
        '
        Dim Appearance672 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance672.TextHAlignAsString = "Center"
        Appearance672.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku4No.Appearance = Appearance672
        Me.lblFhyo4_1Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku4No.Location = New System.Drawing.Point(158, 186)
        Me.lblFhyo4_1Kingaku4No.Name = "lblFhyo4_1Kingaku4No"
        Me.lblFhyo4_1Kingaku4No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku4No.TabIndex = 29
        Me.lblFhyo4_1Kingaku4No.Text = "④"
        '
        'lblFhyo4_1Kingaku4x2
        '
        Dim Appearance673 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance673.TextHAlignAsString = "Center"
        Appearance673.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku4x2.Appearance = Appearance673
        Me.lblFhyo4_1Kingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku4x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku4x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku4x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku4x2.Location = New System.Drawing.Point(48, 206)
        Me.lblFhyo4_1Kingaku4x2.Name = "lblFhyo4_1Kingaku4x2"
        Me.lblFhyo4_1Kingaku4x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku4x2.TabIndex = 77
        Me.lblFhyo4_1Kingaku4x2.Text = "仕入税額"
        '
        'lblFhyo4_1Kingaku4x1
        '
        Dim Appearance674 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance674.TextHAlignAsString = "Center"
        Appearance674.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku4x1.Appearance = Appearance674
        Me.lblFhyo4_1Kingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku4x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku4x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku4x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku4x1.Location = New System.Drawing.Point(48, 186)
        Me.lblFhyo4_1Kingaku4x1.Name = "lblFhyo4_1Kingaku4x1"
        Me.lblFhyo4_1Kingaku4x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_1Kingaku4x1.TabIndex = 76
        Me.lblFhyo4_1Kingaku4x1.Text = "控除対象"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(47, 184)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine15.TabIndex = 75
        Me.JalnorexLine15.TabStop = False
        '
        'lblFhyo4_1Kingaku3No
        '
        Dim Appearance675 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance675.TextHAlignAsString = "Center"
        Appearance675.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku3No.Appearance = Appearance675
        Me.lblFhyo4_1Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku3No.Location = New System.Drawing.Point(158, 144)
        Me.lblFhyo4_1Kingaku3No.Name = "lblFhyo4_1Kingaku3No"
        Me.lblFhyo4_1Kingaku3No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku3No.TabIndex = 23
        Me.lblFhyo4_1Kingaku3No.Text = "③"
        '
        'lblFhyo4_1Kingaku3x2
        '
        Dim Appearance676 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance676.TextHAlignAsString = "Center"
        Appearance676.TextVAlignAsString = "Top"
        Me.lblFhyo4_1Kingaku3x2.Appearance = Appearance676
        Me.lblFhyo4_1Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku3x2.JustifyFull = True
        Me.lblFhyo4_1Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku3x2.Location = New System.Drawing.Point(2, 164)
        Me.lblFhyo4_1Kingaku3x2.Name = "lblFhyo4_1Kingaku3x2"
        Me.lblFhyo4_1Kingaku3x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku3x2.TabIndex = 22
        Me.lblFhyo4_1Kingaku3x2.Text = "係る消費税額"
        '
        'lblFhyo4_1Kingaku3x1
        '
        Dim Appearance677 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance677.TextHAlignAsString = "Center"
        Appearance677.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_1Kingaku3x1.Appearance = Appearance677
        Me.lblFhyo4_1Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku3x1.JustifyFull = True
        Me.lblFhyo4_1Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku3x1.Location = New System.Drawing.Point(2, 144)
        Me.lblFhyo4_1Kingaku3x1.Name = "lblFhyo4_1Kingaku3x1"
        Me.lblFhyo4_1Kingaku3x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_1Kingaku3x1.TabIndex = 21
        Me.lblFhyo4_1Kingaku3x1.Text = "貸倒回収に"
        '
        'lblFhyo4_1Kingaku2No
        '
        Dim Appearance678 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance678.TextHAlignAsString = "Center"
        Appearance678.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku2No.Appearance = Appearance678
        Me.lblFhyo4_1Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku2No.Location = New System.Drawing.Point(158, 104)
        Me.lblFhyo4_1Kingaku2No.Name = "lblFhyo4_1Kingaku2No"
        Me.lblFhyo4_1Kingaku2No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku2No.TabIndex = 16
        Me.lblFhyo4_1Kingaku2No.Text = "②"
        '
        'lblFhyo4_1Kingaku2
        '
        Dim Appearance679 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance679.TextHAlignAsString = "Center"
        Appearance679.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku2.Appearance = Appearance679
        Me.lblFhyo4_1Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku2.JustifyFull = True
        Me.lblFhyo4_1Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku2.Location = New System.Drawing.Point(2, 104)
        Me.lblFhyo4_1Kingaku2.Name = "lblFhyo4_1Kingaku2"
        Me.lblFhyo4_1Kingaku2.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo4_1Kingaku2.TabIndex = 15
        Me.lblFhyo4_1Kingaku2.Text = "消費税額"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 184)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine13.TabIndex = 68
        Me.JalnorexLine13.TabStop = False
        '
        'lblFhyo4_1Kingaku1
        '
        Dim Appearance680 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance680.TextHAlignAsString = "Center"
        Appearance680.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku1.Appearance = Appearance680
        Me.lblFhyo4_1Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1.JustifyFull = True
        Me.lblFhyo4_1Kingaku1.JustifyPaddingLeft = 1
        Me.lblFhyo4_1Kingaku1.JustifyPaddingRight = 1
        Me.lblFhyo4_1Kingaku1.Location = New System.Drawing.Point(2, 22)
        Me.lblFhyo4_1Kingaku1.Name = "lblFhyo4_1Kingaku1"
        Me.lblFhyo4_1Kingaku1.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo4_1Kingaku1.TabIndex = 9
        Me.lblFhyo4_1Kingaku1.Text = "課税標準額"
        '
        'lblFhyo4_1Kingaku1No
        '
        Dim Appearance681 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance681.TextHAlignAsString = "Center"
        Appearance681.TextVAlignAsString = "Middle"
        Me.lblFhyo4_1Kingaku1No.Appearance = Appearance681
        Me.lblFhyo4_1Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_1Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_1Kingaku1No.Location = New System.Drawing.Point(158, 22)
        Me.lblFhyo4_1Kingaku1No.Name = "lblFhyo4_1Kingaku1No"
        Me.lblFhyo4_1Kingaku1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_1Kingaku1No.TabIndex = 10
        Me.lblFhyo4_1Kingaku1No.Text = "①"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 22)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 706)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 22)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 706)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 728)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 0
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(824, 0)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 730)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblYen4
        '
        Dim Appearance683 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance683.TextHAlignAsString = "Center"
        Appearance683.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance683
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
        Dim Appearance684 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance684.TextHAlignAsString = "Center"
        Appearance684.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance684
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
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine52.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(822, 729)
        Me.JalnorexLine52.TabIndex = 871
        Me.JalnorexLine52.TabStop = False
        '
        'pnlTableHeader
        '
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine48)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine49)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine50)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine51)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlTableHeader.Controls.Add(Me.lblTotalF2)
        Me.pnlTableHeader.Controls.Add(Me.lblTotalF1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuE2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuE1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuD2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuD1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuX2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuX1)
        Me.pnlTableHeader.Controls.Add(Me.lblKbn)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlTableHeader.Location = New System.Drawing.Point(4, 58)
        Me.pnlTableHeader.Name = "pnlTableHeader"
        Me.pnlTableHeader.Size = New System.Drawing.Size(824, 41)
        Me.pnlTableHeader.TabIndex = 0
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.LineWidth = 2
    End Sub

End Class
