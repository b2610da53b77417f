Partial Class frmShz8PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine106.LineType = Framework.UI.JalnorexLine.LineTypes.SimpleLine
        Me.JalnorexLine106.LineWidth = 2
        Me.JalnorexLine106.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(2, 85)
        Me.JalnorexLine106.TabIndex = 0
        Me.JalnorexLine106.TabStop = False
        '
        'lblFhyo5_2Kingaku30x1x3
        '
        Me.lblFhyo5_2Kingaku30x1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku30x1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_2Kingaku30x1x3.Location = New System.Drawing.Point(234, 46)
        Me.lblFhyo5_2Kingaku30x1x3.Name = "lblFhyo5_2Kingaku30x1x3"
        Me.lblFhyo5_2Kingaku30x1x3.Size = New System.Drawing.Size(24, 24)
        Me.lblFhyo5_2Kingaku30x1x3.TabIndex = 803
        Me.lblFhyo5_2Kingaku30x1x3.Text = ")"
        '
        'lblKomokuBango30
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblKomokuBango30.Appearance = Appearance73
        Me.lblKomokuBango30.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango30.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango30.Location = New System.Drawing.Point(312, 43)
        Me.lblKomokuBango30.Name = "lblKomokuBango30"
        Me.lblKomokuBango30.Size = New System.Drawing.Size(18, 40)
        Me.lblKomokuBango30.TabIndex = 11
        Me.lblKomokuBango30.Text = "30"
        '
        'Input3Sub3x2x2Panel
        '
        Me.Input3Sub3x2x2Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnAUnit1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnBUnit1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnCUnit1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnDUnit1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango29MaruKigo)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango28MaruKigo)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango27MaruKigo)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango26MaruKigo)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango25MaruKigo)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango24MaruKigo)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango23MaruKigo)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango22MaruKigo)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango21MaruKigo)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku29C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku29B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku29A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango29)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku29x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku29x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku29x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku29x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku29x1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku29D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku28C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku28B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku28A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango28)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku28x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku28x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku28x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku28x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku28x1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine96)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku28D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku27C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku27B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku27A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango27)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku27x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku27x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku27x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku27x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku27x1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine95)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku27D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku26C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku26B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku26A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango26)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku26x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku26x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku26x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku26x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku26x1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine94)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku26D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku25C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku25B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku25A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango25)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku25x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku25x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku25x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku25x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku25x1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine93)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku25D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku24C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku24B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku24A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango24)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku24x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku24x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku24x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku24x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku24x1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine88)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku24D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku23C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku23B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku23A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango23)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku23x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku23x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku23x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku23x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku23x1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine87)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku23D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku22C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku22B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku22A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango22)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku22x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku22x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku22x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku22x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku22x1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine86)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku22D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine85)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku21C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku21B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku21A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku21D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango21)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku21x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku21x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku21x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku21x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku21x1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine84)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine83)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku20C)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku20B)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku20A)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.txtFhyo5_2Kingaku20D)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblKomokuBango20)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine78)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine79)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine80)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine81)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine82)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku20x2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnD2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnD1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnC2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnC1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnB2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnB1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnA2)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2KbnA1)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblInput3Sub3x3x2Keisanshiki)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine77)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine89)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine90)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine91)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.JalnorexLine92)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku20x4)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku20x5)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku20x3)
        Me.Input3Sub3x2x2Panel.Controls.Add(Me.lblFhyo5_2Kingaku20x1)
        Me.Input3Sub3x2x2Panel.Location = New System.Drawing.Point(0, 1494)
        Me.Input3Sub3x2x2Panel.Name = "pnlInput3Sub3x2x2"
        Me.Input3Sub3x2x2Panel.Size = New System.Drawing.Size(903, 454)
        Me.Input3Sub3x2x2Panel.TabIndex = 8
        '
        'lblInput3Sub3x3x2KbnAUnit1
        '
        Me.lblInput3Sub3x3x2KbnAUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnAUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnAUnit1.Location = New System.Drawing.Point(458, 45)
        Me.lblInput3Sub3x3x2KbnAUnit1.Name = "lblInput3Sub3x3x2KbnAUnit1"
        Me.lblInput3Sub3x3x2KbnAUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnAUnit1.TabIndex = 1796
        Me.lblInput3Sub3x3x2KbnAUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnBUnit1
        '
        Me.lblInput3Sub3x3x2KbnBUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnBUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnBUnit1.Location = New System.Drawing.Point(601, 45)
        Me.lblInput3Sub3x3x2KbnBUnit1.Name = "lblInput3Sub3x3x2KbnBUnit1"
        Me.lblInput3Sub3x3x2KbnBUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnBUnit1.TabIndex = 1795
        Me.lblInput3Sub3x3x2KbnBUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnCUnit1
        '
        Me.lblInput3Sub3x3x2KbnCUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnCUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnCUnit1.Location = New System.Drawing.Point(744, 45)
        Me.lblInput3Sub3x3x2KbnCUnit1.Name = "lblInput3Sub3x3x2KbnCUnit1"
        Me.lblInput3Sub3x3x2KbnCUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnCUnit1.TabIndex = 1794
        Me.lblInput3Sub3x3x2KbnCUnit1.Text = "円"
        '
        'lblInput3Sub3x3x2KbnDUnit1
        '
        Me.lblInput3Sub3x3x2KbnDUnit1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub3x3x2KbnDUnit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub3x3x2KbnDUnit1.Location = New System.Drawing.Point(887, 45)
        Me.lblInput3Sub3x3x2KbnDUnit1.Name = "lblInput3Sub3x3x2KbnDUnit1"
        Me.lblInput3Sub3x3x2KbnDUnit1.Size = New System.Drawing.Size(13, 11)
        Me.lblInput3Sub3x3x2KbnDUnit1.TabIndex = 1793
        Me.lblInput3Sub3x3x2KbnDUnit1.Text = "円"
        '
        'lblKomokuBango29MaruKigo
        '
        Me.lblKomokuBango29MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango29MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango29MaruKigo.IsEllipse = True
        Me.lblKomokuBango29MaruKigo.Location = New System.Drawing.Point(313, 422)
        Me.lblKomokuBango29MaruKigo.Name = "lblKomokuBango29MaruKigo"
        Me.lblKomokuBango29MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango29MaruKigo.TabIndex = 789
        Me.lblKomokuBango29MaruKigo.TabStop = False
        Me.lblKomokuBango29MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango28MaruKigo
        '
        Me.lblKomokuBango28MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango28MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango28MaruKigo.IsEllipse = True
        Me.lblKomokuBango28MaruKigo.Location = New System.Drawing.Point(313, 382)
        Me.lblKomokuBango28MaruKigo.Name = "lblKomokuBango28MaruKigo"
        Me.lblKomokuBango28MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango28MaruKigo.TabIndex = 788
        Me.lblKomokuBango28MaruKigo.TabStop = False
        Me.lblKomokuBango28MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango27MaruKigo
        '
        Me.lblKomokuBango27MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango27MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango27MaruKigo.IsEllipse = True
        Me.lblKomokuBango27MaruKigo.Location = New System.Drawing.Point(313, 340)
        Me.lblKomokuBango27MaruKigo.Name = "lblKomokuBango27MaruKigo"
        Me.lblKomokuBango27MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango27MaruKigo.TabIndex = 787
        Me.lblKomokuBango27MaruKigo.TabStop = False
        Me.lblKomokuBango27MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango26MaruKigo
        '
        Me.lblKomokuBango26MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango26MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango26MaruKigo.IsEllipse = True
        Me.lblKomokuBango26MaruKigo.Location = New System.Drawing.Point(313, 299)
        Me.lblKomokuBango26MaruKigo.Name = "lblKomokuBango26MaruKigo"
        Me.lblKomokuBango26MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango26MaruKigo.TabIndex = 786
        Me.lblKomokuBango26MaruKigo.TabStop = False
        Me.lblKomokuBango26MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango25MaruKigo
        '
        Me.lblKomokuBango25MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango25MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango25MaruKigo.IsEllipse = True
        Me.lblKomokuBango25MaruKigo.Location = New System.Drawing.Point(313, 258)
        Me.lblKomokuBango25MaruKigo.Name = "lblKomokuBango25MaruKigo"
        Me.lblKomokuBango25MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango25MaruKigo.TabIndex = 785
        Me.lblKomokuBango25MaruKigo.TabStop = False
        Me.lblKomokuBango25MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango24MaruKigo
        '
        Me.lblKomokuBango24MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango24MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango24MaruKigo.IsEllipse = True
        Me.lblKomokuBango24MaruKigo.Location = New System.Drawing.Point(313, 218)
        Me.lblKomokuBango24MaruKigo.Name = "lblKomokuBango24MaruKigo"
        Me.lblKomokuBango24MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango24MaruKigo.TabIndex = 784
        Me.lblKomokuBango24MaruKigo.TabStop = False
        Me.lblKomokuBango24MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango23MaruKigo
        '
        Me.lblKomokuBango23MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango23MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango23MaruKigo.IsEllipse = True
        Me.lblKomokuBango23MaruKigo.Location = New System.Drawing.Point(313, 176)
        Me.lblKomokuBango23MaruKigo.Name = "lblKomokuBango23MaruKigo"
        Me.lblKomokuBango23MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango23MaruKigo.TabIndex = 783
        Me.lblKomokuBango23MaruKigo.TabStop = False
        Me.lblKomokuBango23MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango22MaruKigo
        '
        Me.lblKomokuBango22MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango22MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango22MaruKigo.IsEllipse = True
        Me.lblKomokuBango22MaruKigo.Location = New System.Drawing.Point(313, 135)
        Me.lblKomokuBango22MaruKigo.Name = "lblKomokuBango22MaruKigo"
        Me.lblKomokuBango22MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango22MaruKigo.TabIndex = 782
        Me.lblKomokuBango22MaruKigo.TabStop = False
        Me.lblKomokuBango22MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKomokuBango21MaruKigo
        '
        Me.lblKomokuBango21MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango21MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango21MaruKigo.IsEllipse = True
        Me.lblKomokuBango21MaruKigo.Location = New System.Drawing.Point(313, 98)
        Me.lblKomokuBango21MaruKigo.Name = "lblKomokuBango21MaruKigo"
        Me.lblKomokuBango21MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango21MaruKigo.TabIndex = 781
        Me.lblKomokuBango21MaruKigo.TabStop = False
        Me.lblKomokuBango21MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtFhyo5_2Kingaku29C
        '
        CType(Me.txtFhyo5_2Kingaku29C, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku29C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo5_2Kingaku29C, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        CType(Me.txtFhyo5_2Kingaku29C, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo5_2Kingaku29C, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29C.Location = New System.Drawing.Point(619, 419)
        Me.txtFhyo5_2Kingaku29C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29C.Name = "txtFhyo5_2Kingaku29C"
        CType(Me.txtFhyo5_2Kingaku29C, GrapeCity.Win.Input.EditBase).ReadOnly = True
        CType(Me.txtFhyo5_2Kingaku29C, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku29C.Size = New System.Drawing.Size(138, 25)
        CType(Me.txtFhyo5_2Kingaku29C, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29C.TabIndex = 124
        CType(Me.txtFhyo5_2Kingaku29C, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo5_2Kingaku29C, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFhyo5_2Kingaku29B
        '
        CType(Me.txtFhyo5_2Kingaku29B, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku29B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo5_2Kingaku29B, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        CType(Me.txtFhyo5_2Kingaku29B, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo5_2Kingaku29B, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29B.Location = New System.Drawing.Point(476, 419)
        Me.txtFhyo5_2Kingaku29B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29B.Name = "txtFhyo5_2Kingaku29B"
        CType(Me.txtFhyo5_2Kingaku29B, GrapeCity.Win.Input.EditBase).ReadOnly = True
        CType(Me.txtFhyo5_2Kingaku29B, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku29B.Size = New System.Drawing.Size(138, 25)
        CType(Me.txtFhyo5_2Kingaku29B, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29B.TabIndex = 123
        CType(Me.txtFhyo5_2Kingaku29B, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo5_2Kingaku29B, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFhyo5_2Kingaku29A
        '
        CType(Me.txtFhyo5_2Kingaku29A, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_2Kingaku29A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo5_2Kingaku29A, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        CType(Me.txtFhyo5_2Kingaku29A, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo5_2Kingaku29A, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29A.Location = New System.Drawing.Point(333, 419)
        Me.txtFhyo5_2Kingaku29A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku29A.Name = "txtFhyo5_2Kingaku29A"
        CType(Me.txtFhyo5_2Kingaku29A, GrapeCity.Win.Input.EditBase).ReadOnly = True
        CType(Me.txtFhyo5_2Kingaku29A, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.DecimalSeparator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_2Kingaku29A.Size = New System.Drawing.Size(138, 25)
        CType(Me.txtFhyo5_2Kingaku29A, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29A.TabIndex = 122
        CType(Me.txtFhyo5_2Kingaku29A, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtFhyo5_2Kingaku29A, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblKomokuBango29
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblKomokuBango29.Appearance = Appearance74
        Me.lblKomokuBango29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango29.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKomokuBango29.Location = New System.Drawing.Point(312, 412)
        Me.lblKomokuBango29.Name = "lblKomokuBango29"
        Me.lblKomokuBango29.Size = New System.Drawing.Size(18, 38)
        Me.lblKomokuBango29.TabIndex = 105
        Me.lblKomokuBango29.Text = "29"
        '
        'lblFhyo5_2Kingaku29x2
        '
        Me.lblFhyo5_2Kingaku29x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x2.Location = New System.Drawing.Point(2, 434)
        Me.lblFhyo5_2Kingaku29x2.Name = "lblFhyo5_2Kingaku29x2"
        Me.lblFhyo5_2Kingaku29x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku29x2.TabIndex = 101
        Me.lblFhyo5_2Kingaku29x2.Text = "(⑩D+⑪D)/⑥D ≧75%"
        '
        'lblFhyo5_2Kingaku29x4
        '
        Me.lblFhyo5_2Kingaku29x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_2Kingaku29x4.Location = New System.Drawing.Point(162, 418)
        Me.lblFhyo5_2Kingaku29x4.Name = "lblFhyo5_2Kingaku29x4"
        Me.lblFhyo5_2Kingaku29x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku29x4.TabIndex = 103
        Me.lblFhyo5_2Kingaku29x4.Text = "⑯×60%＋(⑫－⑯)×50%"
        '
        'lblFhyo5_2Kingaku29x5
        '
        Me.lblFhyo5_2Kingaku29x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x5.JustifyFull = True
        Me.lblFhyo5_2Kingaku29x5.Location = New System.Drawing.Point(160, 435)
        Me.lblFhyo5_2Kingaku29x5.Name = "lblFhyo5_2Kingaku29x5"
        Me.lblFhyo5_2Kingaku29x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_2Kingaku29x5.TabIndex = 104
        Me.lblFhyo5_2Kingaku29x5.Text = "　⑫　"
        '
        'lblFhyo5_2Kingaku29x3
        '
        Me.lblFhyo5_2Kingaku29x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x3.Location = New System.Drawing.Point(135, 429)
        Me.lblFhyo5_2Kingaku29x3.Name = "lblFhyo5_2Kingaku29x3"
        Me.lblFhyo5_2Kingaku29x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_2Kingaku29x3.TabIndex = 102
        Me.lblFhyo5_2Kingaku29x3.Text = "④×"
        '
        'lblFhyo5_2Kingaku29x1
        '
        Me.lblFhyo5_2Kingaku29x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku29x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_2Kingaku29x1.Location = New System.Drawing.Point(2, 418)
        Me.lblFhyo5_2Kingaku29x1.Name = "lblFhyo5_2Kingaku29x1"
        Me.lblFhyo5_2Kingaku29x1.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_2Kingaku29x1.TabIndex = 100
        Me.lblFhyo5_2Kingaku29x1.Text = "第四種及び第五種事業"
        '
        'txtFhyo5_2Kingaku29D
        '
        CType(Me.txtFhyo5_2Kingaku29D, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku29D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtFhyo5_2Kingaku29D, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        CType(Me.txtFhyo5_2Kingaku29D, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtFhyo5_2Kingaku29D, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtFhyo5_2Kingaku29D, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku29D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku29D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku29D.Location = New System.Drawing.Point(762, 419)
        Me.txtFhyo5_2Kingaku29D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku29D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
    End Sub

End Class
