Partial Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Dim lblInput3Sub3x3x3KbnB2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblInput3Sub3x3x3KbnB1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblInput3Sub3x3x3KbnA2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblInput3Sub3x3x3KbnA1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblInput3Sub3x3x3Komoku_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKomokuBango37_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblInput3Sub3x3x3KbnC1
        '
        Me.lblInput3Sub3x3x3KbnC1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnC1.TabIndex = 5
        Me.lblInput3Sub3x3x3KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub3x3x3KbnB2
        '
        lblInput3Sub3x3x3KbnB2_Appearance.TextHAlignAsString = "Center"
        lblInput3Sub3x3x3KbnB2_Appearance.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnB2.Appearance = lblInput3Sub3x3x3KbnB2_Appearance
        Me.lblInput3Sub3x3x3KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnB2.Location = New System.Drawing.Point(476, 22)
        Me.lblInput3Sub3x3x3KbnB2.Name = "lblInput3Sub3x3x3KbnB2"
        Me.lblInput3Sub3x3x3KbnB2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnB2.TabIndex = 4
        Me.lblInput3Sub3x3x3KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub3x3x3KbnB1
        '
        lblInput3Sub3x3x3KbnB1_Appearance.TextHAlignAsString = "Center"
        lblInput3Sub3x3x3KbnB1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnB1.Appearance = lblInput3Sub3x3x3KbnB1_Appearance
        Me.lblInput3Sub3x3x3KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnB1.Location = New System.Drawing.Point(476, 2)
        Me.lblInput3Sub3x3x3KbnB1.Name = "lblInput3Sub3x3x3KbnB1"
        Me.lblInput3Sub3x3x3KbnB1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnB1.TabIndex = 3
        Me.lblInput3Sub3x3x3KbnB1.Text = "税４％適用分"
        '
        'lblInput3Sub3x3x3KbnA2
        '
        lblInput3Sub3x3x3KbnA2_Appearance.TextHAlignAsString = "Center"
        lblInput3Sub3x3x3KbnA2_Appearance.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3KbnA2.Appearance = lblInput3Sub3x3x3KbnA2_Appearance
        Me.lblInput3Sub3x3x3KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnA2.Location = New System.Drawing.Point(333, 22)
        Me.lblInput3Sub3x3x3KbnA2.Name = "lblInput3Sub3x3x3KbnA2"
        Me.lblInput3Sub3x3x3KbnA2.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnA2.TabIndex = 2
        Me.lblInput3Sub3x3x3KbnA2.Text = "Ａ"
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine98.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine98.Location = New System.Drawing.Point(759, 0)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine98.TabIndex = 55
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine99.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine99.Location = New System.Drawing.Point(616, 0)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine99.TabIndex = 54
        Me.JalnorexLine99.TabStop = False
        '
        'lblInput3Sub3x3x3KbnA1
        '
        lblInput3Sub3x3x3KbnA1_Appearance.TextHAlignAsString = "Center"
        lblInput3Sub3x3x3KbnA1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub3x3x3KbnA1.Appearance = lblInput3Sub3x3x3KbnA1_Appearance
        Me.lblInput3Sub3x3x3KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3KbnA1.Location = New System.Drawing.Point(333, 2)
        Me.lblInput3Sub3x3x3KbnA1.Name = "lblInput3Sub3x3x3KbnA1"
        Me.lblInput3Sub3x3x3KbnA1.Size = New System.Drawing.Size(138, 20)
        Me.lblInput3Sub3x3x3KbnA1.TabIndex = 1
        Me.lblInput3Sub3x3x3KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine100.Location = New System.Drawing.Point(473, 0)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine100.TabIndex = 3
        Me.JalnorexLine100.TabStop = False
        '
        'lblInput3Sub3x3x3Komoku
        '
        lblInput3Sub3x3x3Komoku_Appearance.TextHAlignAsString = "Center"
        lblInput3Sub3x3x3Komoku_Appearance.TextVAlignAsString = "Middle"
        Me.lblInput3Sub3x3x3Komoku.Appearance = lblInput3Sub3x3x3Komoku_Appearance
        Me.lblInput3Sub3x3x3Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x3Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x3Komoku.JustifyFull = True
        Me.lblInput3Sub3x3x3Komoku.JustifyPaddingLeft = 40
        Me.lblInput3Sub3x3x3Komoku.JustifyPaddingRight = 40
        Me.lblInput3Sub3x3x3Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub3x3x3Komoku.Name = "lblInput3Sub3x3x3Komoku"
        Me.lblInput3Sub3x3x3Komoku.Size = New System.Drawing.Size(328, 40)
        Me.lblInput3Sub3x3x3Komoku.TabIndex = 0
        Me.lblInput3Sub3x3x3Komoku.Text = "項目"
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine101.Location = New System.Drawing.Point(330, 0)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine101.TabIndex = 51
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine102.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(902, 1)
        Me.JalnorexLine102.TabIndex = 52
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine103.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine103.LineWidth = 2
        Me.JalnorexLine103.Location = New System.Drawing.Point(901, 2)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(2, 81)
        Me.JalnorexLine103.TabIndex = 3
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine104.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine104.LineWidth = 2
        Me.JalnorexLine104.Location = New System.Drawing.Point(2, 83)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine104.TabIndex = 2
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine105.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine105.LineWidth = 2
        Me.JalnorexLine105.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(901, 2)
        Me.JalnorexLine105.TabIndex = 1
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine106.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine106.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine106.LineWidth = 2
        Me.JalnorexLine106.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(2, 85)
        Me.JalnorexLine106.TabIndex = 0
        Me.JalnorexLine106.TabStop = False
        '
        'lblFhyo5_2Kingaku37x1x3
        '
        Me.lblFhyo5_2Kingaku37x1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku37x1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_2Kingaku37x1x3.Location = New System.Drawing.Point(234, 46)
        Me.lblFhyo5_2Kingaku37x1x3.Name = "lblFhyo5_2Kingaku37x1x3"
        Me.lblFhyo5_2Kingaku37x1x3.Size = New System.Drawing.Size(24, 24)
        Me.lblFhyo5_2Kingaku37x1x3.TabIndex = 803
        Me.lblFhyo5_2Kingaku37x1x3.Text = ")"
        '
        'lblKomokuBango37
        '
        lblKomokuBango37_Appearance.TextHAlignAsString = "Center"
        lblKomokuBango37_Appearance.TextVAlignAsString = "Middle"
        Me.lblKomokuBango37.Appearance = lblKomokuBango37_Appearance
        Me.lblKomokuBango37.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango37.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango37.Location = New System.Drawing.Point(312, 43)
        Me.lblKomokuBango37.Name = "lblKomokuBango37"
        Me.lblKomokuBango37.Size = New System.Drawing.Size(18, 40)
        Me.lblKomokuBango37.TabIndex = 11
        Me.lblKomokuBango37.Text = "37"
        '
        'pnlInput3Sub3x2x2
        '
        Me.pnlInput3Sub3x2x2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku36D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku36C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku36B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku36A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango36MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango36)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku36x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku35D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku35C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku35B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku35A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango35MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango35)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku35x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku33D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku33C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku33B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku33A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango33MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango33)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku33x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku30D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku30C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku30B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku30A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango30MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango30)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku30x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku26D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku26C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku26B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku26A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango26MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango26)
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
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango22MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnAUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnBUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnCUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnDUnit1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango34MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango32MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango31MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango29MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango28MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango27MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango25MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango24MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango23MaruKigo)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku34C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku34B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku34A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango34)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku34x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku34D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku32C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku32B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku32A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango32)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku32x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine96)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku32D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku31C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku31B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku31A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango31)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku31x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine95)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku31D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku29C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku29B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku29A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango29)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku29x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine94)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku29D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku28C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku28B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku28A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango28)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku28x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine93)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku28D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku27C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku27B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku27A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango27)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku27x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine88)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku27D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku25C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku25B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku25A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango25)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku25x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine87)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku25D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku24C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku24B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku24A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango24)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku24x1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine86)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku24D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine85)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku23C)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku23B)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku23A)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku23D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango23)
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
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.txtFhyo5_2Kingaku22D)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblKomokuBango22)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine78)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine79)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine80)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine81)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine82)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnD2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnD1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnC2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnC1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnB2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnB1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnA2)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2KbnA1)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblInput3Sub3x3x2Keisanshiki)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine77)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine89)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine90)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine91)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.JalnorexLine92)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x4)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x5)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x3)
        Me.pnlInput3Sub3x2x2.Controls.Add(Me.lblFhyo5_2Kingaku22x1)
        Me.pnlInput3Sub3x2x2.Location = New System.Drawing.Point(1, 1577)
        Me.pnlInput3Sub3x2x2.Name = "pnlInput3Sub3x2x2"
        Me.pnlInput3Sub3x2x2.Size = New System.Drawing.Size(903, 659)
        Me.pnlInput3Sub3x2x2.TabIndex = 8
        '
        'txtFhyo5_2Kingaku36D
        '
        Me.txtFhyo5_2Kingaku36D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku36D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku36D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku36D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku36D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku36D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36D.Location = New System.Drawing.Point(762, 624)
        Me.txtFhyo5_2Kingaku36D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku36D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku36D.Name = "txtFhyo5_2Kingaku36D"
        Me.txtFhyo5_2Kingaku36D.ReadOnly = True
        Me.txtFhyo5_2Kingaku36D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku36D.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku36D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36D.TabIndex = 154
        Me.txtFhyo5_2Kingaku36D.TabStop = False
        Me.txtFhyo5_2Kingaku36D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku36D.Value = Nothing
        '
        'txtFhyo5_2Kingaku36C
        '
        Me.txtFhyo5_2Kingaku36C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku36C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku36C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku36C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku36C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36C.Location = New System.Drawing.Point(619, 624)
        Me.txtFhyo5_2Kingaku36C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku36C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku36C.Name = "txtFhyo5_2Kingaku36C"
        Me.txtFhyo5_2Kingaku36C.ReadOnly = True
        Me.txtFhyo5_2Kingaku36C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku36C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_2Kingaku36C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36C.TabIndex = 153
        Me.txtFhyo5_2Kingaku36C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_2Kingaku36C.Value = Nothing
        '
        'txtFhyo5_2Kingaku36B
        '
        Me.txtFhyo5_2Kingaku36B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku36B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku36B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_2Kingaku36B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku36B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku36B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku36B.Location = New System.Drawing.Point(476, 624)
        Me.txtFhyo5_2Kingaku36B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku36B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku36B.Name = "txtFhyo5_2Kingaku36B"
        Me.txtFhyo5_2Kingaku36B.ReadOnly = True
        Me.txtFhyo5_2Kingaku36B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku36B.Size = New System.Drawing.Size(138, 25)

    End Sub

End Class
