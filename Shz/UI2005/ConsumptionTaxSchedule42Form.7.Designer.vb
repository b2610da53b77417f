Partial Public Class frmShz10PerFuhyo42
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。  
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'lblFhyo4_2Kingaku9x1
        Me.lblFhyo4_2Kingaku9x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku9x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku9x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku9x1.Location = New System.Drawing.Point(2, 390)
        Me.lblFhyo4_2Kingaku9x1.Name = "lblFhyo4_2Kingaku9x1"
        Me.lblFhyo4_2Kingaku9x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku9x1.TabIndex = 98
        Me.lblFhyo4_2Kingaku9x1.Text = "差引税額"
        'lblFhyo4_2Kingaku8No
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku8No.Appearance = Appearance99
        Me.lblFhyo4_2Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku8No.Location = New System.Drawing.Point(158, 350)
        Me.lblFhyo4_2Kingaku8No.Name = "lblFhyo4_2Kingaku8No"
        Me.lblFhyo4_2Kingaku8No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku8No.TabIndex = 97
        Me.lblFhyo4_2Kingaku8No.Text = "⑧"
        'lblFhyo4_2Kingaku8x2
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku8x2.Appearance = Appearance100
        Me.lblFhyo4_2Kingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku8x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku8x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku8x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku8x2.Location = New System.Drawing.Point(2, 370)
        Me.lblFhyo4_2Kingaku8x2.Name = "lblFhyo4_2Kingaku8x2"
        Me.lblFhyo4_2Kingaku8x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku8x2.TabIndex = 96
        Me.lblFhyo4_2Kingaku8x2.Text = "（⑦－②－③）"
        'lblFhyo4_2Kingaku8x1
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku8x1.Appearance = Appearance101
        Me.lblFhyo4_2Kingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku8x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku8x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku8x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku8x1.Location = New System.Drawing.Point(2, 350)
        Me.lblFhyo4_2Kingaku8x1.Name = "lblFhyo4_2Kingaku8x1"
        Me.lblFhyo4_2Kingaku8x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku8x1.TabIndex = 95
        Me.lblFhyo4_2Kingaku8x1.Text = "控除不足還付税額"
        'DeductionTaxLabel
        Me.DeductionTaxLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DeductionTaxLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DeductionTaxLabel.IsVertical = True
        Me.DeductionTaxLabel.Location = New System.Drawing.Point(13, 186)
        Me.DeductionTaxLabel.Name = "DeductionTaxLabel"
        Me.DeductionTaxLabel.Size = New System.Drawing.Size(18, 163)
        Me.DeductionTaxLabel.TabIndex = 91
        Me.DeductionTaxLabel.TabStop = False
        Me.DeductionTaxLabel.Text = "控   除   税   額"
        Me.DeductionTaxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblFhyo4_2Kingaku7No
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku7No.Appearance = Appearance102
        Me.lblFhyo4_2Kingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku7No.Location = New System.Drawing.Point(158, 308)
        Me.lblFhyo4_2Kingaku7No.Name = "lblFhyo4_2Kingaku7No"
        Me.lblFhyo4_2Kingaku7No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku7No.TabIndex = 90
        Me.lblFhyo4_2Kingaku7No.Text = "⑦"
        'lblFhyo4_2Kingaku7x2
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku7x2.Appearance = Appearance103
        Me.lblFhyo4_2Kingaku7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku7x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku7x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku7x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku7x2.Location = New System.Drawing.Point(48, 328)
        Me.lblFhyo4_2Kingaku7x2.Name = "lblFhyo4_2Kingaku7x2"
        Me.lblFhyo4_2Kingaku7x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku7x2.TabIndex = 89
        Me.lblFhyo4_2Kingaku7x2.Text = "（④＋⑤＋⑥）"
        'lblFhyo4_2Kingaku7x1
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku7x1.Appearance = Appearance104
        Me.lblFhyo4_2Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku7x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku7x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku7x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku7x1.Location = New System.Drawing.Point(48, 308)
        Me.lblFhyo4_2Kingaku7x1.Name = "lblFhyo4_2Kingaku7x1"
        Me.lblFhyo4_2Kingaku7x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku7x1.TabIndex = 88
        Me.lblFhyo4_2Kingaku7x1.Text = "控除税額小計"
        'lblFhyo4_2Kingaku6No
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku6No.Appearance = Appearance105
        Me.lblFhyo4_2Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku6No.Location = New System.Drawing.Point(158, 268)
        Me.lblFhyo4_2Kingaku6No.Name = "lblFhyo4_2Kingaku6No"
        Me.lblFhyo4_2Kingaku6No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku6No.TabIndex = 87
        Me.lblFhyo4_2Kingaku6No.Text = "⑥"
        'lblFhyo4_2Kingaku6x2
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku6x2.Appearance = Appearance106
        Me.lblFhyo4_2Kingaku6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku6x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku6x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku6x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku6x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku6x2.Location = New System.Drawing.Point(48, 288)
        Me.lblFhyo4_2Kingaku6x2.Name = "lblFhyo4_2Kingaku6x2"
        Me.lblFhyo4_2Kingaku6x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku6x2.TabIndex = 86
        Me.lblFhyo4_2Kingaku6x2.Text = "係る税額"
        'lblFhyo4_2Kingaku6x1
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku6x1.Appearance = Appearance107
        Me.lblFhyo4_2Kingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku6x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku6x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku6x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku6x1.Location = New System.Drawing.Point(48, 268)
        Me.lblFhyo4_2Kingaku6x1.Name = "lblFhyo4_2Kingaku6x1"
        Me.lblFhyo4_2Kingaku6x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku6x1.TabIndex = 85
        Me.lblFhyo4_2Kingaku6x1.Text = "貸倒れに"
        'lblFhyo4_2Kingaku5No
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku5No.Appearance = Appearance108
        Me.lblFhyo4_2Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku5No.Location = New System.Drawing.Point(158, 226)
        Me.lblFhyo4_2Kingaku5No.Name = "lblFhyo4_2Kingaku5No"
        Me.lblFhyo4_2Kingaku5No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku5No.TabIndex = 33
        Me.lblFhyo4_2Kingaku5No.Text = "⑤"
        'lblFhyo4_2Kingaku5x2
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku5x2.Appearance = Appearance109
        Me.lblFhyo4_2Kingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku5x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku5x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku5x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku5x2.Location = New System.Drawing.Point(48, 246)
        Me.lblFhyo4_2Kingaku5x2.Name = "lblFhyo4_2Kingaku5x2"
        Me.lblFhyo4_2Kingaku5x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku5x2.TabIndex = 83
        Me.lblFhyo4_2Kingaku5x2.Text = "に係る税額"
        'lblFhyo4_2Kingaku5x1
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku5x1.Appearance = Appearance110
        Me.lblFhyo4_2Kingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku5x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku5x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku5x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku5x1.Location = New System.Drawing.Point(48, 226)
        Me.lblFhyo4_2Kingaku5x1.Name = "lblFhyo4_2Kingaku5x1"
        Me.lblFhyo4_2Kingaku5x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku5x1.TabIndex = 82
        Me.lblFhyo4_2Kingaku5x1.Text = "返還等対価"
        'JalnorexLine18
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 348)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine18.TabIndex = 81
        Me.JalnorexLine18.TabStop = False
        'JalnorexLine16
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(47, 266)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(775, 1)
        Me.JalnorexLine16.TabIndex = 79
        Me.JalnorexLine16.TabStop = False
        'lblFhyo4_2Kingaku4No
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku4No.Appearance = Appearance111
        Me.lblFhyo4_2Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku4No.Location = New System.Drawing.Point(158, 186)
        Me.lblFhyo4_2Kingaku4No.Name = "lblFhyo4_2Kingaku4No"
        Me.lblFhyo4_2Kingaku4No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku4No.TabIndex = 29
        Me.lblFhyo4_2Kingaku4No.Text = "④"
        'lblFhyo4_2Kingaku4x2
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku4x2.Appearance = Appearance112
        Me.lblFhyo4_2Kingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku4x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku4x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku4x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku4x2.Location = New System.Drawing.Point(48, 206)
        Me.lblFhyo4_2Kingaku4x2.Name = "lblFhyo4_2Kingaku4x2"
        Me.lblFhyo4_2Kingaku4x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku4x2.TabIndex = 77
        Me.lblFhyo4_2Kingaku4x2.Text = "仕入税額"
        'lblFhyo4_2Kingaku4x1
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku4x1.Appearance = Appearance113
        Me.lblFhyo4_2Kingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku4x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku4x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku4x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku4x1.Location = New System.Drawing.Point(48, 186)
        Me.lblFhyo4_2Kingaku4x1.Name = "lblFhyo4_2Kingaku4x1"
        Me.lblFhyo4_2Kingaku4x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_2Kingaku4x1.TabIndex = 76
        Me.lblFhyo4_2Kingaku4x1.Text = "控除対象"
        'JalnorexLine15
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(47, 184)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine15.TabIndex = 75
        Me.JalnorexLine15.TabStop = False
        'lblFhyo4_2Kingaku3No
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku3No.Appearance = Appearance114
        Me.lblFhyo4_2Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku3No.Location = New System.Drawing.Point(158, 144)
        Me.lblFhyo4_2Kingaku3No.Name = "lblFhyo4_2Kingaku3No"
        Me.lblFhyo4_2Kingaku3No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku3No.TabIndex = 23
        Me.lblFhyo4_2Kingaku3No.Text = "③"
        'lblFhyo4_2Kingaku3x2
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Top"
        Me.lblFhyo4_2Kingaku3x2.Appearance = Appearance115
        Me.lblFhyo4_2Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku3x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku3x2.Location = New System.Drawing.Point(2, 164)
        Me.lblFhyo4_2Kingaku3x2.Name = "lblFhyo4_2Kingaku3x2"
        Me.lblFhyo4_2Kingaku3x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku3x2.TabIndex = 22
        Me.lblFhyo4_2Kingaku3x2.Text = "係る消費税額"
        'lblFhyo4_2Kingaku3x1
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_2Kingaku3x1.Appearance = Appearance116
        Me.lblFhyo4_2Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku3x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku3x1.Location = New System.Drawing.Point(2, 144)
        Me.lblFhyo4_2Kingaku3x1.Name = "lblFhyo4_2Kingaku3x1"
        Me.lblFhyo4_2Kingaku3x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_2Kingaku3x1.TabIndex = 21
        Me.lblFhyo4_2Kingaku3x1.Text = "貸倒回収に"
        'lblFhyo4_2Kingaku2No
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku2No.Appearance = Appearance117
        Me.lblFhyo4_2Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku2No.Location = New System.Drawing.Point(158, 104)
        Me.lblFhyo4_2Kingaku2No.Name = "lblFhyo4_2Kingaku2No"
        Me.lblFhyo4_2Kingaku2No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku2No.TabIndex = 16
        Me.lblFhyo4_2Kingaku2No.Text = "②"
        'lblFhyo4_2Kingaku2
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku2.Appearance = Appearance118
        Me.lblFhyo4_2Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku2.JustifyFull = True
        Me.lblFhyo4_2Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku2.Location = New System.Drawing.Point(2, 104)
        Me.lblFhyo4_2Kingaku2.Name = "lblFhyo4_2Kingaku2"
        Me.lblFhyo4_2Kingaku2.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo4_2Kingaku2.TabIndex = 15
        Me.lblFhyo4_2Kingaku2.Text = "消費税額"
        'JalnorexLine13
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 184)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine13.TabIndex = 68
        Me.JalnorexLine13.TabStop = False
        'lblFhyo4_2Kingaku1
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku1.Appearance = Appearance119
        Me.lblFhyo4_2Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1.JustifyFull = True
        Me.lblFhyo4_2Kingaku1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku1.Location = New System.Drawing.Point(2, 22)
        Me.lblFhyo4_2Kingaku1.Name = "lblFhyo4_2Kingaku1"
        Me.lblFhyo4_2Kingaku1.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo4_2Kingaku1.TabIndex = 9
        Me.lblFhyo4_2Kingaku1.Text = "課税標準額"
        'lblFhyo4_2Kingaku1No
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku1No.Appearance = Appearance120
        Me.lblFhyo4_2Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1No.Location = New System.Drawing.Point(158, 22)
        Me.lblFhyo4_2Kingaku1No.Name = "lblFhyo4_2Kingaku1No"
        Me.lblFhyo4_2Kingaku1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_2Kingaku1No.TabIndex = 10
        Me.lblFhyo4_2Kingaku1No.Text = "①"
        'JalnorexLine11
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 22)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 706)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        'JalnorexLine5
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 22)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 706)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        'JalnorexLine6
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        'JalnorexLine3
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 728)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(822, 2)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        'JalnorexLine2
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 0
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(824, 0)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        'JalnorexLine1
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 730)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        'CurrencyLabel4
        Appearance121.TextHAlignAsString = "Center"
        Appearance121.TextVAlignAsString = "Middle"
        Me.CurrencyLabel4.Appearance = Appearance121
        Me.CurrencyLabel4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CurrencyLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CurrencyLabel4.Location = New System.Drawing.Point(803, 23)
        Me.CurrencyLabel4.Name = "CurrencyLabel4"
        Me.CurrencyLabel4.Size = New System.Drawing.Size(16, 15)
        Me.CurrencyLabel4.TabIndex = 865
        Me.CurrencyLabel4.Text = "円"
        'CurrencyLabel2
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        Me.CurrencyLabel2.Appearance = Appearance122
        Me.CurrencyLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CurrencyLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CurrencyLabel2.Location = New System.Drawing.Point(481, 23)
        Me.CurrencyLabel2.Name = "CurrencyLabel2"
        Me.CurrencyLabel2.Size = New System.Drawing.Size(16, 15)
        Me.CurrencyLabel2.TabIndex = 867
        Me.CurrencyLabel2.Text = "円"
        'JalnorexLine52
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BaseLine
        Me.JalnorexLine52.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(822, 729)
        Me.JalnorexLine52.TabIndex = 871
        Me.JalnorexLine52.TabStop = False
        'pnlTableHeader
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine48)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine49)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine50)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine51)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlTableHeader.Controls.Add(Me.lblTotalX2)
        Me.pnlTableHeader.Controls.Add(Me.lblTotalX1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuC2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuC1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlTableHeader.Controls.Add(Me.CategoryLabel)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlTableHeader.Location = New System.Drawing.Point(4, 78)
        Me.pnlTableHeader.Name = "pnlTableHeader"
        Me.pnlTableHeader.Size = New System.Drawing.Size(824, 41)
        Me.pnlTableHeader.TabIndex = 0
        'JalnorexLine45
        Me.JalnorexLine45.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine45.TabIndex = 860
        Me.JalnorexLine45.TabStop = False
        'JalnorexLine48
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine48.TabIndex = 876
        Me.JalnorexLine48.TabStop = False
        'JalnorexLine49
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine49.TabIndex = 875
        Me.JalnorexLine49.TabStop = False
        'JalnorexLine50
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(339, -329)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 698)
        Me.JalnorexLine50.TabIndex = 874
        Me.JalnorexLine50.TabStop = False
        'JalnorexLine51
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine51.TabIndex = 873
        Me.JalnorexLine51.TabStop = False
        'JalnorexLine47
        Me.JalnorexLine47.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.LineWidth = 2
        Me.JalnorexLine47.Location = New System.Drawing.Point(2, 39)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine47.TabIndex = 872
        Me.JalnorexLine47.TabStop = False
        'lblTotalX2
        Appearance123.TextHAlignAsString = "Center"
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblTotalX2.Appearance = Appearance123
        Me.lblTotalX2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalX2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalX2.Location = New System.Drawing.Point(662, 22)
        Me.lblTotalX2.Name = "lblTotalX2"
        Me.lblTotalX2.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalX2.TabIndex = 871
        Me.lblTotalX2.Text = "（Ａ＋Ｂ＋Ｃ）"
        'lblTotalX1
        Appearance124.TextHAlignAsString = "Center"
        Appearance124.TextVAlignAsString = "Bottom"
        Me.lblTotalX1.Appearance = Appearance124
        Me.lblTotalX1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalX1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalX1.Location = New System.Drawing.Point(662, 2)
        Me.lblTotalX1.Name = "lblTotalX1"
        Me.lblTotalX1.Size = New System.Drawing.Size(160, 20)
        Me.lblTotalX1.TabIndex = 870
        Me.lblTotalX1.Text = "旧税率分小計 Ｘ"
        'lblZeiritsuC2
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Middle"
        Me.lblZeiritsuC2.Appearance = Appearance125
        Me.lblZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC2.Location = New System.Drawing.Point(501, 22)
        Me.lblZeiritsuC2.Name = "lblZeiritsuC2"
        Me.lblZeiritsuC2.Size = New System.Drawing.Size(160, 20)
        Me.lblZeiritsuC2.TabIndex = 869
        Me.lblZeiritsuC2.Text = "Ｃ"
        'lblZeiritsuC1
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuC1.Appearance = Appearance126
    End Sub

End Class
