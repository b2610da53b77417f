Partial Class frmShz10PerFuhyo52
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblInput3Sub3x3x3KbnC2
        '
        Me.lblInput3Sub3x3x3KbnC2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnC2.TabIndex = 6
        Me.lblInput3Sub3x3x3KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub3x3x3KbnC1
        '
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnC1.Appearance = Appearance111
        Me.lblInput3Sub3x3x3KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnC1.Location = New System.Drawing.Point(645, 2)
        Me.lblInput3Sub3x3x3KbnC1.Name = "lblInput3Sub3x3x3KbnC1"
        Me.lblInput3Sub3x3x3KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnC1.TabIndex = 5
        Me.lblInput3Sub3x3x3KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x3x3KbnB2
        '
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnB2.Appearance = Appearance112
        Me.lblInput3Sub3x3x3KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnB2.Location = New System.Drawing.Point(502, 22)
        Me.lblInput3Sub3x3x3KbnB2.Name = "lblInput3Sub3x3x3KbnB2"
        Me.lblInput3Sub3x3x3KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnB2.TabIndex = 4
        Me.lblInput3Sub3x3x3KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x3x3KbnB1
        '
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnB1.Appearance = Appearance113
        Me.lblInput3Sub3x3x3KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnB1.Location = New System.Drawing.Point(502, 2)
        Me.lblInput3Sub3x3x3KbnB1.Name = "lblInput3Sub3x3x3KbnB1"
        Me.lblInput3Sub3x3x3KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnB1.TabIndex = 3
        Me.lblInput3Sub3x3x3KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub3x3x3KbnA2
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnA2.Appearance = Appearance114
        Me.lblInput3Sub3x3x3KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnA2.Location = New System.Drawing.Point(359, 22)
        Me.lblInput3Sub3x3x3KbnA2.Name = "lblInput3Sub3x3x3KbnA2"
        Me.lblInput3Sub3x3x3KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnA2.TabIndex = 2
        Me.lblInput3Sub3x3x3KbnA2.Text = "Ａ"
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine98.Location = New System.Drawing.Point(785, 0)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine98.TabIndex = 55
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine99.Location = New System.Drawing.Point(642, 0)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine99.TabIndex = 54
        Me.JalnorexLine99.TabStop = False
        '
        'lblInput3Sub3x3x3KbnA1
        '
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnA1.Appearance = Appearance115
        Me.lblInput3Sub3x3x3KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnA1.Location = New System.Drawing.Point(359, 2)
        Me.lblInput3Sub3x3x3KbnA1.Name = "lblInput3Sub3x3x3KbnA1"
        Me.lblInput3Sub3x3x3KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnA1.TabIndex = 1
        Me.lblInput3Sub3x3x3KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine100.Location = New System.Drawing.Point(499, 0)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine100.TabIndex = 3
        Me.JalnorexLine100.TabStop = False
        '
        'lblInput3Sub3x3x3Komoku
        '
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3Komoku.Appearance = Appearance116
        Me.lblInput3Sub3x3x3Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3Komoku.JustifyFull = True
        Me.lblInput3Sub3x3x3Komoku.JustifyPaddingLeft = 40
        Me.lblInput3Sub3x3x3Komoku.JustifyPaddingRight = 40
        Me.lblInput3Sub3x3x3Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x3Komoku.Name = "lblInput3Sub3x3x3Komoku"
        Me.lblInput3Sub3x3x3Komoku.Size = New System.Drawing.Size(354, 40)
        Me.lblInput3Sub3x3x3Komoku.TabIndex = 0
        Me.lblInput3Sub3x3x3Komoku.Text = "項目"
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine101.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine101.TabIndex = 51
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine102.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(928, 1)
        Me.JalnorexLine102.TabIndex = 52
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine103.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine103.LineWidth = 2
        Me.JalnorexLine103.Location = New System.Drawing.Point(927, 2)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(2, 81)
        Me.JalnorexLine103.TabIndex = 3
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine104.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine104.LineWidth = 2
        Me.JalnorexLine104.Location = New System.Drawing.Point(2, 83)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine104.TabIndex = 2
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine105.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine105.LineWidth = 2
        Me.JalnorexLine105.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(927, 2)
        Me.JalnorexLine105.TabIndex = 1
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine106.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine106.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine106.LineWidth = 2
        Me.JalnorexLine106.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(2, 85)
        Me.JalnorexLine106.TabIndex = 0
        Me.JalnorexLine106.TabStop = False
        '
        'lblFhyo5_2Kingaku37x3
        '
        Me.lblFhyo5_2Kingaku37x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku37x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_2Kingaku37x3.Location = New System.Drawing.Point(260, 46)
        Me.lblFhyo5_2Kingaku37x3.Name = "lblFhyo5_2Kingaku37x3"
        Me.lblFhyo5_2Kingaku37x3.Size = New System.Drawing.Size(24, 24)
        Me.lblFhyo5_2Kingaku37x3.TabIndex = 803
        Me.lblFhyo5_2Kingaku37x3.Text = ")"
        '
        'lblFhyo5_2Kingaku37No
        '
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku37No.Appearance = Appearance117
        Me.lblFhyo5_2Kingaku37No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku37No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_2Kingaku37No.Location = New System.Drawing.Point(338, 43)
        Me.lblFhyo5_2Kingaku37No.Name = "lblFhyo5_2Kingaku37No"
        Me.lblFhyo5_2Kingaku37No.Size = New System.Drawing.Size(18, 40)
        Me.lblFhyo5_2Kingaku37No.TabIndex = 11
        Me.lblFhyo5_2Kingaku37No.Text = "37"
        '
        'pnlInput3Sub3x2x2
        '
        Me.pnlInput3Sub3x2x2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2Keisanshiki2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku36X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku36C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku36B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku36A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku35X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku35C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku35B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku35A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku33X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku33C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku33B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku33A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku30X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku30C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku30B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku30A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku26X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku26C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku26B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku26A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku26NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku26No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku26x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku26x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku26x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku26x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku26x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine114)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine113)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine112)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine111)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine110)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnAUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnBUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnCUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnXUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku23NoMaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku34C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku34B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku34A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku34X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku32C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku32B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku32A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine96)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku32X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku31C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku31B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku31A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine95)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku31X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku29C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku29B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku29A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine94)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku29X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku28C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku28B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku28A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine93)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku28X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku27C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku27B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku27A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine88)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku27X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku25C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku25B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku25A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine87)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku25X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku24C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku24B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku24A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine86)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku24X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine85)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku23C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku23B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku23A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku23X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku23No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku23x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku23x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku23x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku23x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku23x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine84)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine83)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku22C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku22B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku22A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku22X)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22No)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine78)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine79)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine80)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine81)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine82)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnX2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnX1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnC2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnC1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnB2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnB1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnA2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnA1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2Keisanshiki1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine77)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine89)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine90)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine91)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine92)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x1)
        Me.pnlInput3Sub3x2x2.Location = New System.Drawing.Point(1, 1636)
        Me.pnlInput3Sub3x2x2.Name = "pnlInput3Sub3x2x2"
        Me.pnlInput3Sub3x2x2.Size = New System.Drawing.Size(929, 659)
        Me.pnlInput3Sub3x2x2.TabIndex = 8
        '
        'lblInput3Sub3x3x2Keisanshiki2
        '
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x2Keisanshiki2.Appearance = Appearance118
        Me.lblInput3Sub3x3x2Keisanshiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2Keisanshiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2Keisanshiki2.Location = New System.Drawing.Point(2, 22)
        Me.lblInput3Sub3x3x2Keisanshiki2.Name = "lblInput3Sub3x3x2Keisanshiki2"
        Me.lblInput3Sub3x3x2Keisanshiki2.Size = New System.Drawing.Size(354, 20)
        Me.lblInput3Sub3x3x2Keisanshiki2.TabIndex = 1854
        Me.lblInput3Sub3x3x2Keisanshiki2.Text = "（各項のＦ欄については付表５－１のＦ欄を参照のこと）"
        '
        'txtFhyo5_2Kingaku36X
        '
        Me.txtFhyo5_2Kingaku36X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku36X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku36X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinValue
        Me.txtFhyo5_2Kingaku36X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku36X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku36X.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo5_2Kingaku36X.Location = New System.Drawing.Point(788, 624)
        Me.txtFhyo5_2Kingaku36X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku36X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku36X.Name = "txtFhyo5_2Kingaku36X"
        Me.txtFhyo5_2Kingaku36X.ReadOnly = True
        Me.txtFhyo5_2Kingaku36X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.EnterNewLine, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku36X.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku36X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36X.TabIndex = 152
        Me.txtFhyo5_2Kingaku36X.TabStop = False
        Me.txtFhyo5_2Kingaku36X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku36X.Value = Nothing
        '
        'txtFhyo5_2Kingaku36C
        '
        Me.txtFhyo5_2Kingaku36C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku36C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku36C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinValue
        Me.txtFhyo5_2Kingaku36C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku36C.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo5_2Kingaku36C.Location = New System.Drawing.Point(645, 624)
        Me.txtFhyo5_2Kingaku36C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku36C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku36C.Name = "txtFhyo5_2Kingaku36C"
        Me.txtFhyo5_2Kingaku36C.ReadOnly = True
        Me.txtFhyo5_2Kingaku36C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.EnterNewLine, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku36C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku36C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36C.TabIndex = 151
        Me.txtFhyo5_2Kingaku36C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku36C.Value = Nothing
        '
        'txtFhyo5_2Kingaku36B
        '
        Me.txtFhyo5_2Kingaku36B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku36B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku36B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToMinValue
        Me.txtFhyo5_2Kingaku36B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku36B.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFhyo5_2Kingaku36B.Location = New System.Drawing.Point(502, 624)
        Me.txtFhyo5_2Kingaku36B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku36B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku36B.Name = "txtFhyo5_2Kingaku36B"
        Me.txtFhyo5_2Kingaku36B.ReadOnly = True
        Me.txtFhyo5_2Kingaku36B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.EnterNewLine, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku36B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku36B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36B.TabIndex = 150
        Me.txtFhyo5_2Kingaku36B.TabStop = False
        Me.txtFhyo5_2Kingaku36B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku36B.Value = Nothing
        '
    End Sub
End Class
