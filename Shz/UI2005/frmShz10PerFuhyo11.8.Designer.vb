Partial Public Class frmShz10PerFuhyo11
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblFhyo1_1Kingaku13x2
        '
        appearance179.TextHAlignAsString = "Center"
        appearance179.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku13x2.Appearance = appearance179
        Me.lblFhyo1_1Kingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku13x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku13x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku13x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku13x2.Location = New System.Drawing.Point(2, 669)
        Me.lblFhyo1_1Kingaku13x2.Name = "lblFhyo1_1Kingaku13x2"
        Me.lblFhyo1_1Kingaku13x2.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1_1Kingaku13x2.TabIndex = 117
        Me.lblFhyo1_1Kingaku13x2.Text = "課税標準となる消費税額"
        '
        'lblFhyo1_1Kingaku13x1
        '
        appearance180.TextHAlignAsString = "Center"
        appearance180.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku13x1.Appearance = appearance180
        Me.lblFhyo1_1Kingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku13x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku13x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku13x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku13x1.Location = New System.Drawing.Point(2, 656)
        Me.lblFhyo1_1Kingaku13x1.Name = "lblFhyo1_1Kingaku13x1"
        Me.lblFhyo1_1Kingaku13x1.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1_1Kingaku13x1.TabIndex = 116
        Me.lblFhyo1_1Kingaku13x1.Text = "合計差引地方消費税の"
        '
        'lblFhyo1_1Kingaku12No
        '
        appearance181.TextHAlignAsString = "Center"
        appearance181.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku12No.Appearance = appearance181
        Me.lblFhyo1_1Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku12No.Location = New System.Drawing.Point(158, 614)
        Me.lblFhyo1_1Kingaku12No.Name = "lblFhyo1_1Kingaku12No"
        Me.lblFhyo1_1Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku12No.TabIndex = 114
        Me.lblFhyo1_1Kingaku12No.Text = "⑫"
        '
        'lblFhyo1_1Kingaku12
        '
        appearance182.TextHAlignAsString = "Center"
        appearance182.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku12.Appearance = appearance182
        Me.lblFhyo1_1Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku12.JustifyFull = True
        Me.lblFhyo1_1Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku12.Location = New System.Drawing.Point(48, 614)
        Me.lblFhyo1_1Kingaku12.Name = "lblFhyo1_1Kingaku12"
        Me.lblFhyo1_1Kingaku12.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1_1Kingaku12.TabIndex = 113
        Me.lblFhyo1_1Kingaku12.Text = "差引税額"
        '
        'lblFhyo1_1Kingaku11No
        '
        appearance183.TextHAlignAsString = "Center"
        appearance183.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku11No.Appearance = appearance183
        Me.lblFhyo1_1Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku11No.Location = New System.Drawing.Point(158, 573)
        Me.lblFhyo1_1Kingaku11No.Name = "lblFhyo1_1Kingaku11No"
        Me.lblFhyo1_1Kingaku11No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku11No.TabIndex = 112
        Me.lblFhyo1_1Kingaku11No.Text = "⑪"
        '
        'lblFhyo1_1Kingaku11x2
        '
        appearance184.TextHAlignAsString = "Center"
        appearance184.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku11x2.Appearance = appearance184
        Me.lblFhyo1_1Kingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku11x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku11x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku11x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku11x2.Location = New System.Drawing.Point(48, 593)
        Me.lblFhyo1_1Kingaku11x2.Name = "lblFhyo1_1Kingaku11x2"
        Me.lblFhyo1_1Kingaku11x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku11x2.TabIndex = 111
        Me.lblFhyo1_1Kingaku11x2.Text = "還付税額"
        '
        'lblFhyo1_1Kingaku11x1
        '
        appearance185.TextHAlignAsString = "Center"
        appearance185.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku11x1.Appearance = appearance185
        Me.lblFhyo1_1Kingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku11x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku11x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku11x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku11x1.Location = New System.Drawing.Point(48, 573)
        Me.lblFhyo1_1Kingaku11x1.Name = "lblFhyo1_1Kingaku11x1"
        Me.lblFhyo1_1Kingaku11x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku11x1.TabIndex = 110
        Me.lblFhyo1_1Kingaku11x1.Text = "控除不足"
        '
        'lblChihoShohizei3
        '
        Me.lblChihoShohizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei3.IsVertical = True
        Me.lblChihoShohizei3.Location = New System.Drawing.Point(31, 575)
        Me.lblChihoShohizei3.Name = "lblChihoShohizei3"
        Me.lblChihoShohizei3.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei3.TabIndex = 109
        Me.lblChihoShohizei3.TabStop = False
        Me.lblChihoShohizei3.Text = "る消費税額"
        Me.lblChihoShohizei3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChihoShohizei2
        '
        Me.lblChihoShohizei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei2.IsVertical = True
        Me.lblChihoShohizei2.Location = New System.Drawing.Point(16, 575)
        Me.lblChihoShohizei2.Name = "lblChihoShohizei2"
        Me.lblChihoShohizei2.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei2.TabIndex = 108
        Me.lblChihoShohizei2.TabStop = False
        Me.lblChihoShohizei2.Text = "課税標準とな"
        Me.lblChihoShohizei2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChihoShohizei1
        '
        Me.lblChihoShohizei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei1.IsVertical = True
        Me.lblChihoShohizei1.Location = New System.Drawing.Point(1, 575)
        Me.lblChihoShohizei1.Name = "lblChihoShohizei1"
        Me.lblChihoShohizei1.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei1.TabIndex = 105
        Me.lblChihoShohizei1.TabStop = False
        Me.lblChihoShohizei1.Text = "地方消費税の"
        Me.lblChihoShohizei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vartical
        Me.JalnorexLine22.Location = New System.Drawing.Point(47, 572)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine22.TabIndex = 104
        Me.JalnorexLine22.TabStop = False
        '
        'lblFhyo1_1Kingaku10No
        '
        appearance186.TextHAlignAsString = "Center"
        appearance186.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku10No.Appearance = appearance186
        Me.lblFhyo1_1Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku10No.Location = New System.Drawing.Point(158, 531)
        Me.lblFhyo1_1Kingaku10No.Name = "lblFhyo1_1Kingaku10No"
        Me.lblFhyo1_1Kingaku10No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku10No.TabIndex = 103
        Me.lblFhyo1_1Kingaku10No.Text = "⑩"
        '
        'lblFhyo1_1Kingaku10x2
        '
        appearance187.TextHAlignAsString = "Center"
        appearance187.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku10x2.Appearance = appearance187
        Me.lblFhyo1_1Kingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku10x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku10x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku10x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku10x2.Location = New System.Drawing.Point(2, 551)
        Me.lblFhyo1_1Kingaku10x2.Name = "lblFhyo1_1Kingaku10x2"
        Me.lblFhyo1_1Kingaku10x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_1Kingaku10x2.TabIndex = 102
        Me.lblFhyo1_1Kingaku10x2.Text = "（⑨－⑧）"
        '
        'lblFhyo1_1Kingaku10x1
        '
        appearance188.TextHAlignAsString = "Center"
        appearance188.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku10x1.Appearance = appearance188
        Me.lblFhyo1_1Kingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku10x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku10x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku10x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku10x1.Location = New System.Drawing.Point(2, 531)
        Me.lblFhyo1_1Kingaku10x1.Name = "lblFhyo1_1Kingaku10x1"
        Me.lblFhyo1_1Kingaku10x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_1Kingaku10x1.TabIndex = 101
        Me.lblFhyo1_1Kingaku10x1.Text = "合計差引税額"
        '
        'lblFhyo1_1Kingaku9No
        '
        appearance189.TextHAlignAsString = "Center"
        appearance189.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku9No.Appearance = appearance189
        Me.lblFhyo1_1Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku9No.Location = New System.Drawing.Point(158, 490)
        Me.lblFhyo1_1Kingaku9No.Name = "lblFhyo1_1Kingaku9No"
        Me.lblFhyo1_1Kingaku9No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku9No.TabIndex = 100
        Me.lblFhyo1_1Kingaku9No.Text = "⑨"
        '
        'lblFhyo1_1Kingaku9x2
        '
        appearance190.TextHAlignAsString = "Center"
        appearance190.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku9x2.Appearance = appearance190
        Me.lblFhyo1_1Kingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku9x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku9x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku9x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku9x2.Location = New System.Drawing.Point(2, 510)
        Me.lblFhyo1_1Kingaku9x2.Name = "lblFhyo1_1Kingaku9x2"
        Me.lblFhyo1_1Kingaku9x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_1Kingaku9x2.TabIndex = 99
        Me.lblFhyo1_1Kingaku9x2.Text = "（②＋③－⑦）"
        '
        'lblFhyo1_1Kingaku9x1
        '
        appearance191.TextHAlignAsString = "Center"
        appearance191.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku9x1.Appearance = appearance191
        Me.lblFhyo1_1Kingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku9x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku9x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku9x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku9x1.Location = New System.Drawing.Point(2, 490)
        Me.lblFhyo1_1Kingaku9x1.Name = "lblFhyo1_1Kingaku9x1"
        Me.lblFhyo1_1Kingaku9x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_1Kingaku9x1.TabIndex = 98
        Me.lblFhyo1_1Kingaku9x1.Text = "差引税額"
        '
        'lblFhyo1_1Kingaku8No
        '
        appearance192.TextHAlignAsString = "Center"
        appearance192.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku8No.Appearance = appearance192
        Me.lblFhyo1_1Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku8No.Location = New System.Drawing.Point(158, 449)
        Me.lblFhyo1_1Kingaku8No.Name = "lblFhyo1_1Kingaku8No"
        Me.lblFhyo1_1Kingaku8No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku8No.TabIndex = 97
        Me.lblFhyo1_1Kingaku8No.Text = "⑧"
        '
        'lblFhyo1_1Kingaku8x2
        '
        appearance193.TextHAlignAsString = "Center"
        appearance193.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku8x2.Appearance = appearance193
        Me.lblFhyo1_1Kingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku8x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku8x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku8x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku8x2.Location = New System.Drawing.Point(2, 469)
        Me.lblFhyo1_1Kingaku8x2.Name = "lblFhyo1_1Kingaku8x2"
        Me.lblFhyo1_1Kingaku8x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_1Kingaku8x2.TabIndex = 96
        Me.lblFhyo1_1Kingaku8x2.Text = "（⑦－②－③）"
        '
        'lblFhyo1_1Kingaku8x1
        '
        appearance194.TextHAlignAsString = "Center"
        appearance194.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku8x1.Appearance = appearance194
        Me.lblFhyo1_1Kingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku8x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku8x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku8x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku8x1.Location = New System.Drawing.Point(2, 449)
        Me.lblFhyo1_1Kingaku8x1.Name = "lblFhyo1_1Kingaku8x1"
        Me.lblFhyo1_1Kingaku8x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_1Kingaku8x1.TabIndex = 95
        Me.lblFhyo1_1Kingaku8x1.Text = "控除不足還付税額"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 489)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine19.TabIndex = 92
        Me.JalnorexLine19.TabStop = False
        '
        'lblFhyo1_1Kingaku5_2No
        '
        appearance195.TextHAlignAsString = "Center"
        appearance195.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku5_2No.Appearance = appearance195
        Me.lblFhyo1_1Kingaku5_2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5_2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5_2No.Location = New System.Drawing.Point(160, 327)
        Me.lblFhyo1_1Kingaku5_2No.Name = "lblFhyo1_1Kingaku5_2No"
        Me.lblFhyo1_1Kingaku5_2No.Size = New System.Drawing.Size(17, 40)
        Me.lblFhyo1_1Kingaku5_2No.TabIndex = 90
        Me.lblFhyo1_1Kingaku5_2No.Text = "⑤❘2"
        '
        'lblFhyo1_1Kingaku5_2x1
        '
        appearance196.TextHAlignAsString = "Center"
        appearance196.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku5_2x1.Appearance = appearance196
        Me.lblFhyo1_1Kingaku5_2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5_2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5_2x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku5_2x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku5_2x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku5_2x1.Location = New System.Drawing.Point(72, 327)
        Me.lblFhyo1_1Kingaku5_2x1.Name = "lblFhyo1_1Kingaku5_2x1"
        Me.lblFhyo1_1Kingaku5_2x1.Size = New System.Drawing.Size(84, 14)
        Me.lblFhyo1_1Kingaku5_2x1.TabIndex = 88
        Me.lblFhyo1_1Kingaku5_2x1.Text = "特定課税仕入"
        '
        'lblFhyo1_1Kingaku5_1No
        '
        appearance197.TextHAlignAsString = "Center"
        appearance197.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku5_1No.Appearance = appearance197
        Me.lblFhyo1_1Kingaku5_1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5_1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5_1No.Location = New System.Drawing.Point(160, 286)
        Me.lblFhyo1_1Kingaku5_1No.Name = "lblFhyo1_1Kingaku5_1No"
        Me.lblFhyo1_1Kingaku5_1No.Size = New System.Drawing.Size(17, 40)
        Me.lblFhyo1_1Kingaku5_1No.TabIndex = 87
        Me.lblFhyo1_1Kingaku5_1No.Text = "⑤❘1"
        '
        'lblFhyo1_1Kingaku5_1x2
        '
        appearance198.TextHAlignAsString = "Center"
        appearance198.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku5_1x2.Appearance = appearance198
        Me.lblFhyo1_1Kingaku5_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5_1x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku5_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku5_1x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku5_1x2.Location = New System.Drawing.Point(72, 306)
        Me.lblFhyo1_1Kingaku5_1x2.Name = "lblFhyo1_1Kingaku5_1x2"
        Me.lblFhyo1_1Kingaku5_1x2.Size = New System.Drawing.Size(84, 20)
        Me.lblFhyo1_1Kingaku5_1x2.TabIndex = 86
        Me.lblFhyo1_1Kingaku5_1x2.Text = "対価に係る税額"
        '
        'lblFhyo1_1Kingaku5_1x1
        '
        appearance199.TextHAlignAsString = "Center"
        appearance199.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku5_1x1.Appearance = appearance199
        Me.lblFhyo1_1Kingaku5_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5_1x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku5_1x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku5_1x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku5_1x1.Location = New System.Drawing.Point(72, 286)
        Me.lblFhyo1_1Kingaku5_1x1.Name = "lblFhyo1_1Kingaku5_1x1"
        Me.lblFhyo1_1Kingaku5_1x1.Size = New System.Drawing.Size(84, 20)
        Me.lblFhyo1_1Kingaku5_1x1.TabIndex = 85
        Me.lblFhyo1_1Kingaku5_1x1.Text = "売上げの返還等"
        '
        'lblFhyo1_1Kingaku5No
        '
        appearance200.TextHAlignAsString = "Center"
        appearance200.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku5No.Appearance = appearance200
        Me.lblFhyo1_1Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5No.Location = New System.Drawing.Point(158, 245)
        Me.lblFhyo1_1Kingaku5No.Name = "lblFhyo1_1Kingaku5No"
        Me.lblFhyo1_1Kingaku5No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku5No.TabIndex = 84
        Me.lblFhyo1_1Kingaku5No.Text = "⑤"
        '
        'lblFhyo1_1Kingaku5x2
        '
        appearance201.TextHAlignAsString = "Center"
        appearance201.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku5x2.Appearance = appearance201
        Me.lblFhyo1_1Kingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku5x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku5x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku5x2.Location = New System.Drawing.Point(48, 265)
        Me.lblFhyo1_1Kingaku5x2.Name = "lblFhyo1_1Kingaku5x2"
        Me.lblFhyo1_1Kingaku5x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku5x2.TabIndex = 83
        Me.lblFhyo1_1Kingaku5x2.Text = "に係る税額"
        '
        'lblFhyo1_1Kingaku5x1
        '
        appearance202.TextHAlignAsString = "Center"
        appearance202.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku5x1.Appearance = appearance202
        Me.lblFhyo1_1Kingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku5x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku5x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku5x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku5x1.Location = New System.Drawing.Point(48, 245)
        Me.lblFhyo1_1Kingaku5x1.Name = "lblFhyo1_1Kingaku5x1"
        Me.lblFhyo1_1Kingaku5x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku5x1.TabIndex = 82
        Me.lblFhyo1_1Kingaku5x1.Text = "返還等対価"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 448)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine18.TabIndex = 81
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(71, 326)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(752, 1)
        Me.JalnorexLine17.TabIndex = 80
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(47, 285)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine16.TabIndex = 79
        Me.JalnorexLine16.TabStop = False
        '
        'lblFhyo1_1Kingaku4No
        '
        appearance203.TextHAlignAsString = "Center"
        appearance203.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku4No.Appearance = appearance203
        Me.lblFhyo1_1Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku4No.Location = New System.Drawing.Point(158, 204)
        Me.lblFhyo1_1Kingaku4No.Name = "lblFhyo1_1Kingaku4No"
        Me.lblFhyo1_1Kingaku4No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku4No.TabIndex = 78
        Me.lblFhyo1_1Kingaku4No.Text = "④"
        '
        'lblFhyo1_1Kingaku4x2
        '
        appearance204.TextHAlignAsString = "Center"
        appearance204.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku4x2.Appearance = appearance204
        Me.lblFhyo1_1Kingaku4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku4x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku4x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku4x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku4x2.Location = New System.Drawing.Point(48, 224)
        Me.lblFhyo1_1Kingaku4x2.Name = "lblFhyo1_1Kingaku4x2"
        Me.lblFhyo1_1Kingaku4x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku4x2.TabIndex = 77
        Me.lblFhyo1_1Kingaku4x2.Text = "仕入税額"
        '
        'lblFhyo1_1Kingaku4x1
        '
        appearance205.TextHAlignAsString = "Center"
        appearance205.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku4x1.Appearance = appearance205
        Me.lblFhyo1_1Kingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku4x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku4x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku4x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku4x1.Location = New System.Drawing.Point(48, 204)
        Me.lblFhyo1_1Kingaku4x1.Name = "lblFhyo1_1Kingaku4x1"
        Me.lblFhyo1_1Kingaku4x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1_1Kingaku4x1.TabIndex = 76
        Me.lblFhyo1_1Kingaku4x1.Text = "控除対象"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vartical
        Me.JalnorexLine15.Location = New System.Drawing.Point(47, 203)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 245)
        Me.JalnorexLine15.TabIndex = 75
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(47, 244)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine14.TabIndex = 74
        Me.JalnorexLine14.TabStop = False
        '
        'lblFhyo1_1Kingaku3No
        '
        appearance206.TextHAlignAsString = "Center"
        appearance206.TextVAlignAsString = "Middle"
        Me.lblFhyo1_1Kingaku3No.Appearance = appearance206
        Me.lblFhyo1_1Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku3No.Location = New System.Drawing.Point(158, 163)
        Me.lblFhyo1_1Kingaku3No.Name = "lblFhyo1_1Kingaku3No"
        Me.lblFhyo1_1Kingaku3No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1_1Kingaku3No.TabIndex = 73
        Me.lblFhyo1_1Kingaku3No.Text = "③"
        '
        'lblFhyo1_1Kingaku3x2
        '
        appearance207.TextHAlignAsString = "Center"
        appearance207.TextVAlignAsString = "Top"
        Me.lblFhyo1_1Kingaku3x2.Appearance = appearance207
        Me.lblFhyo1_1Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku3x2.JustifyFull = True
        Me.lblFhyo1_1Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku3x2.Location = New System.Drawing.Point(2, 183)
        Me.lblFhyo1_1Kingaku3x2.Name = "lblFhyo1_1Kingaku3x2"
        Me.lblFhyo1_1Kingaku3x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_1Kingaku3x2.TabIndex = 72
        Me.lblFhyo1_1Kingaku3x2.Text = "調整税額"
        '
        'lblFhyo1_1Kingaku3x1
        '
        appearance208.TextHAlignAsString = "Center"
        appearance208.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku3x1.Appearance = appearance208
        Me.lblFhyo1_1Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku3x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku3x1.Location = New System.Drawing.Point(2, 163)
        Me.lblFhyo1_1Kingaku3x1.Name = "lblFhyo1_1Kingaku3x1"
        Me.lblFhyo1_1Kingaku3x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1_1Kingaku3x1.TabIndex = 71
        Me.lblFhyo1_1Kingaku3x1.Text = "控除過大"
        '
        'lblFhyo1_1Kingaku1_1x1
        '
        appearance209.TextHAlignAsString = "Center"
        appearance209.TextVAlignAsString = "Bottom"
        Me.lblFhyo1_1Kingaku1_1x1.Appearance = appearance209
        Me.lblFhyo1_1Kingaku1_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1_1Kingaku1_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1_1Kingaku1_1x1.JustifyFull = True
        Me.lblFhyo1_1Kingaku1_1x1.JustifyPaddingLeft = 1
        Me.lblFhyo1_1Kingaku1_1x1.JustifyPaddingRight = 1
        Me.lblFhyo1_1Kingaku1_1x1.Location = New System.Drawing.Point(25, 42)
        Me.lblFhyo1_1Kingaku1_1x1.Name = "lblFhyo1_1Kingaku1_1x1"
        Me.lblFhyo1_1Kingaku1_1x1.Size = New System.Drawing.Size(131, 21)
        Me.lblFhyo1_1Kingaku1_1x1.TabIndex = 69
        Me.lblFhyo1_1Kingaku1_1x1.Text = "課税資産の譲渡等"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 203)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine13.TabIndex = 68
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 161)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine12.TabIndex = 67
        Me.JalnorexLine12.TabStop = False
    End Sub

End Class
