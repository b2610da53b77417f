Partial Public Class frmShzVR030Fuhyo43
	Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase
	
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR030Fuhyo43))
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblFhyo4_3Kingaku4x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku4x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku4x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku4x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku4x2.Location = New System.Drawing.Point(48, 206)
        Me.lblFhyo4_3Kingaku4x2.Name = "lblFhyo4_3Kingaku4x2"
        Me.lblFhyo4_3Kingaku4x2.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku4x2.TabIndex = 77
        Me.lblFhyo4_3Kingaku4x2.Text = "仕入税額"
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_3Kingaku4x1.Appearance = appearance9
        Me.lblFhyo4_3Kingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku4x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku4x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku4x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku4x1.Location = New System.Drawing.Point(48, 186)
        Me.lblFhyo4_3Kingaku4x1.Name = "lblFhyo4_3Kingaku4x1"
        Me.lblFhyo4_3Kingaku4x1.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo4_3Kingaku4x1.TabIndex = 76
        Me.lblFhyo4_3Kingaku4x1.Text = "控除対象"
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(47, 184)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine15.TabIndex = 75
        Me.JalnorexLine15.TabStop = False
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku3No.Appearance = appearance2
        Me.lblFhyo4_3Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku3No.Location = New System.Drawing.Point(158, 144)
        Me.lblFhyo4_3Kingaku3No.Name = "lblFhyo4_3Kingaku3No"
        Me.lblFhyo4_3Kingaku3No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku3No.TabIndex = 23
        Me.lblFhyo4_3Kingaku3No.Text = "③"
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Top"
        Me.lblFhyo4_3Kingaku3x2.Appearance = appearance10
        Me.lblFhyo4_3Kingaku3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku3x2.JustifyFull = True
        Me.lblFhyo4_3Kingaku3x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku3x2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku3x2.Location = New System.Drawing.Point(2, 164)
        Me.lblFhyo4_3Kingaku3x2.Name = "lblFhyo4_3Kingaku3x2"
        Me.lblFhyo4_3Kingaku3x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_3Kingaku3x2.TabIndex = 22
        Me.lblFhyo4_3Kingaku3x2.Text = "係る消費税額"
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Bottom"
        Me.lblFhyo4_3Kingaku3x1.Appearance = appearance11
        Me.lblFhyo4_3Kingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku3x1.JustifyFull = True
        Me.lblFhyo4_3Kingaku3x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku3x1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku3x1.Location = New System.Drawing.Point(2, 144)
        Me.lblFhyo4_3Kingaku3x1.Name = "lblFhyo4_3Kingaku3x1"
        Me.lblFhyo4_3Kingaku3x1.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo4_3Kingaku3x1.TabIndex = 21
        Me.lblFhyo4_3Kingaku3x1.Text = "貸倒回収に"
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku2No.Appearance = appearance12
        Me.lblFhyo4_3Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku2No.Location = New System.Drawing.Point(158, 104)
        Me.lblFhyo4_3Kingaku2No.Name = "lblFhyo4_3Kingaku2No"
        Me.lblFhyo4_3Kingaku2No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku2No.TabIndex = 16
        Me.lblFhyo4_3Kingaku2No.Text = "②"
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku2.Appearance = appearance13
        Me.lblFhyo4_3Kingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku2.JustifyFull = True
        Me.lblFhyo4_3Kingaku2.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku2.Location = New System.Drawing.Point(2, 104)
        Me.lblFhyo4_3Kingaku2.Name = "lblFhyo4_3Kingaku2"
        Me.lblFhyo4_3Kingaku2.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo4_3Kingaku2.TabIndex = 15
        Me.lblFhyo4_3Kingaku2.Text = "消費税額"
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 184)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine13.TabIndex = 68
        Me.JalnorexLine13.TabStop = False
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku1.Appearance = appearance14
        Me.lblFhyo4_3Kingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1.JustifyFull = True
        Me.lblFhyo4_3Kingaku1.JustifyPaddingLeft = 1
        Me.lblFhyo4_3Kingaku1.JustifyPaddingRight = 1
        Me.lblFhyo4_3Kingaku1.Location = New System.Drawing.Point(2, 22)
        Me.lblFhyo4_3Kingaku1.Name = "lblFhyo4_3Kingaku1"
        Me.lblFhyo4_3Kingaku1.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo4_3Kingaku1.TabIndex = 9
        Me.lblFhyo4_3Kingaku1.Text = "課税標準額"
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo4_3Kingaku1No.Appearance = appearance15
        Me.lblFhyo4_3Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_3Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_3Kingaku1No.Location = New System.Drawing.Point(158, 22)
        Me.lblFhyo4_3Kingaku1No.Name = "lblFhyo4_3Kingaku1No"
        Me.lblFhyo4_3Kingaku1No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo4_3Kingaku1No.TabIndex = 10
        Me.lblFhyo4_3Kingaku1No.Text = "①"
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(157, 22)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 580)
        Me.JalnorexLine11.TabIndex = 65
        Me.JalnorexLine11.TabStop = False
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(178, 22)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 580)
        Me.JalnorexLine5.TabIndex = 51
        Me.JalnorexLine5.TabStop = False
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine6.TabIndex = 52
        Me.JalnorexLine6.TabStop = False
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 603)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 0
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(824, 0)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 603)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = appearance16
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(582, 23)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 867
        Me.lblYen2.Text = "円"
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine52.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(822, 603)
        Me.JalnorexLine52.TabIndex = 871
        Me.JalnorexLine52.TabStop = False
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine45)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine49)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine50)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine51)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine47)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuC2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuC1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuB2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuA2)
        Me.pnlTableHeader.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlTableHeader.Controls.Add(Me.lblKubun)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine46)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlTableHeader.Controls.Add(Me.JalnorexLine43)
        Me.pnlTableHeader.Location = New System.Drawing.Point(4, 58)
        Me.pnlTableHeader.Name = "pnlTableHeader"
        Me.pnlTableHeader.Size = New System.Drawing.Size(824, 41)
        Me.pnlTableHeader.TabIndex = 0
        Me.JalnorexLine45.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine45.TabIndex = 860
        Me.JalnorexLine45.TabStop = False
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(606, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine49.TabIndex = 875
        Me.JalnorexLine49.TabStop = False
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(392, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine50.TabIndex = 874
        Me.JalnorexLine50.TabStop = False
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine51.TabIndex = 873
        Me.JalnorexLine51.TabStop = False
        Me.JalnorexLine47.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.LineWidth = 2
        Me.JalnorexLine47.Location = New System.Drawing.Point(2, 39)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine47.TabIndex = 872
        Me.JalnorexLine47.TabStop = False
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblZeiritsuC2.Appearance = appearance17
        Me.lblZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC2.Location = New System.Drawing.Point(608, 22)
        Me.lblZeiritsuC2.Name = "lblZeiritsuC2"
        Me.lblZeiritsuC2.Size = New System.Drawing.Size(212, 20)
        Me.lblZeiritsuC2.TabIndex = 869
        Me.lblZeiritsuC2.Text = "（Ａ＋Ｂ）"
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuC1.Appearance = appearance18
        Me.lblZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuC1.Location = New System.Drawing.Point(608, 2)
        Me.lblZeiritsuC1.Name = "lblZeiritsuC1"
        Me.lblZeiritsuC1.Size = New System.Drawing.Size(212, 20)
        Me.lblZeiritsuC1.TabIndex = 868
        Me.lblZeiritsuC1.Text = "合計 Ｃ"
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblZeiritsuB2.Appearance = appearance19
        Me.lblZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB2.Location = New System.Drawing.Point(394, 22)
        Me.lblZeiritsuB2.Name = "lblZeiritsuB2"
        Me.lblZeiritsuB2.Size = New System.Drawing.Size(212, 20)
        Me.lblZeiritsuB2.TabIndex = 867
        Me.lblZeiritsuB2.Text = "Ｂ"
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuB1.Appearance = appearance20
        Me.lblZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB1.Location = New System.Drawing.Point(394, 2)
        Me.lblZeiritsuB1.Name = "lblZeiritsuB1"
        Me.lblZeiritsuB1.Size = New System.Drawing.Size(212, 20)
        Me.lblZeiritsuB1.TabIndex = 866
        Me.lblZeiritsuB1.Text = "税率7.8％適用分"
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.lblZeiritsuA2.Appearance = appearance21
        Me.lblZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA2.Location = New System.Drawing.Point(179, 22)
        Me.lblZeiritsuA2.Name = "lblZeiritsuA2"
        Me.lblZeiritsuA2.Size = New System.Drawing.Size(214, 20)
        Me.lblZeiritsuA2.TabIndex = 865
        Me.lblZeiritsuA2.Text = "Ａ"
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuA1.Appearance = appearance22
        Me.lblZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA1.Location = New System.Drawing.Point(179, 2)
        Me.lblZeiritsuA1.Name = "lblZeiritsuA1"
        Me.lblZeiritsuA1.Size = New System.Drawing.Size(214, 20)
        Me.lblZeiritsuA1.TabIndex = 864
        Me.lblZeiritsuA1.Text = "税率6.24％適用分"
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblKubun.Appearance = appearance23
        Me.lblKubun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKubun.JustifyFull = True
        Me.lblKubun.JustifyPaddingLeft = 20
        Me.lblKubun.JustifyPaddingRight = 20
        Me.lblKubun.Location = New System.Drawing.Point(2, 2)
        Me.lblKubun.Name = "lblKubun"
        Me.lblKubun.Size = New System.Drawing.Size(176, 40)
        Me.lblKubun.TabIndex = 863
        Me.lblKubun.Text = "区分"
        Me.JalnorexLine46.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine46.TabIndex = 862
        Me.JalnorexLine46.TabStop = False
        Me.JalnorexLine44.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.LineWidth = 2
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine44.TabIndex = 861
        Me.JalnorexLine44.TabStop = False
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(1, 40)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(735, 1)
        Me.JalnorexLine42.TabIndex = 534
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Outline
        Me.JalnorexLine43.Location = New System.Drawing.Point(40, -150)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine43.TabIndex = 594
        Me.JalnorexLine43.TabStop = False
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 859
        Me.uclFixGuide.TabStop = False
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = appearance1
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(8, 32)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(606, 16)
        Me.lblTitle2.TabIndex = 861
        Me.lblTitle2.Text = "付表４－３　税率別消費税額計算表 兼 地方消費税の課税標準となる消費税額計算表"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = appearance3
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 860
        Me.lblTitle1.Text = "第４－(１１)号様式"
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.pnlTableHeader)
        Me.Controls.Add(Me.pnlTableBody)
        Me.Name = "frmShzVR030Fuhyo43"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.pnlTableBody, 0)
        Me.Controls.SetChildIndex(Me.pnlTableHeader, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlTableBody.ResumeLayout(False)
        CType(Me.txtFhyo4_3Kingaku1_1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku1_1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku1_1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4_3Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTableHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
