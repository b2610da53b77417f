Partial Class frmShz8PerKazeiShiire
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。このメソッドの内容を 
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblKazeiHyojunGakuNoKeisan2x7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan2x7.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan2x7.Location = New System.Drawing.Point(41, 906)
        Me.lblKazeiHyojunGakuNoKeisan2x7.Name = "lblKazeiHyojunGakuNoKeisan2x7"
        Me.lblKazeiHyojunGakuNoKeisan2x7.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan2x7.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan2x7.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan2x7.Text = "算"
        Me.lblKazeiHyojunGakuNoKeisan2x7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan2x6
        '
        Me.lblKazeiHyojunGakuNoKeisan2x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan2x6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan2x6.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan2x6.Location = New System.Drawing.Point(41, 860)
        Me.lblKazeiHyojunGakuNoKeisan2x6.Name = "lblKazeiHyojunGakuNoKeisan2x6"
        Me.lblKazeiHyojunGakuNoKeisan2x6.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan2x6.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan2x6.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan2x6.Text = "計"
        Me.lblKazeiHyojunGakuNoKeisan2x6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan2x5
        '
        Me.lblKazeiHyojunGakuNoKeisan2x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan2x5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan2x5.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan2x5.Location = New System.Drawing.Point(41, 816)
        Me.lblKazeiHyojunGakuNoKeisan2x5.Name = "lblKazeiHyojunGakuNoKeisan2x5"
        Me.lblKazeiHyojunGakuNoKeisan2x5.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan2x5.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan2x5.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan2x5.Text = "の"
        Me.lblKazeiHyojunGakuNoKeisan2x5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan2x4
        '
        Me.lblKazeiHyojunGakuNoKeisan2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan2x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan2x4.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan2x4.Location = New System.Drawing.Point(41, 773)
        Me.lblKazeiHyojunGakuNoKeisan2x4.Name = "lblKazeiHyojunGakuNoKeisan2x4"
        Me.lblKazeiHyojunGakuNoKeisan2x4.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan2x4.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan2x4.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan2x4.Text = "額"
        Me.lblKazeiHyojunGakuNoKeisan2x4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan2x3
        '
        Me.lblKazeiHyojunGakuNoKeisan2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan2x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan2x3.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan2x3.Location = New System.Drawing.Point(41, 727)
        Me.lblKazeiHyojunGakuNoKeisan2x3.Name = "lblKazeiHyojunGakuNoKeisan2x3"
        Me.lblKazeiHyojunGakuNoKeisan2x3.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan2x3.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan2x3.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan2x3.Text = "税"
        Me.lblKazeiHyojunGakuNoKeisan2x3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan2x2
        '
        Me.lblKazeiHyojunGakuNoKeisan2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan2x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan2x2.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan2x2.Location = New System.Drawing.Point(41, 680)
        Me.lblKazeiHyojunGakuNoKeisan2x2.Name = "lblKazeiHyojunGakuNoKeisan2x2"
        Me.lblKazeiHyojunGakuNoKeisan2x2.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan2x2.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan2x2.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan2x2.Text = "費"
        Me.lblKazeiHyojunGakuNoKeisan2x2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan2x1
        '
        Me.lblKazeiHyojunGakuNoKeisan2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan2x1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan2x1.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan2x1.Location = New System.Drawing.Point(41, 630)
        Me.lblKazeiHyojunGakuNoKeisan2x1.Name = "lblKazeiHyojunGakuNoKeisan2x1"
        Me.lblKazeiHyojunGakuNoKeisan2x1.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan2x1.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan2x1.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan2x1.Text = "消"
        Me.lblKazeiHyojunGakuNoKeisan2x1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan1x8
        '
        Me.lblKazeiHyojunGakuNoKeisan1x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan1x8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan1x8.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan1x8.Location = New System.Drawing.Point(19, 906)
        Me.lblKazeiHyojunGakuNoKeisan1x8.Name = "lblKazeiHyojunGakuNoKeisan1x8"
        Me.lblKazeiHyojunGakuNoKeisan1x8.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan1x8.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan1x8.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan1x8.Text = "る"
        Me.lblKazeiHyojunGakuNoKeisan1x8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan1x7
        '
        Me.lblKazeiHyojunGakuNoKeisan1x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan1x7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan1x7.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan1x7.Location = New System.Drawing.Point(19, 871)
        Me.lblKazeiHyojunGakuNoKeisan1x7.Name = "lblKazeiHyojunGakuNoKeisan1x7"
        Me.lblKazeiHyojunGakuNoKeisan1x7.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan1x7.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan1x7.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan1x7.Text = "係"
        Me.lblKazeiHyojunGakuNoKeisan1x7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan1x6
        '
        Me.lblKazeiHyojunGakuNoKeisan1x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan1x6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan1x6.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan1x6.Location = New System.Drawing.Point(19, 831)
        Me.lblKazeiHyojunGakuNoKeisan1x6.Name = "lblKazeiHyojunGakuNoKeisan1x6"
        Me.lblKazeiHyojunGakuNoKeisan1x6.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan1x6.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan1x6.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan1x6.Text = "に"
        Me.lblKazeiHyojunGakuNoKeisan1x6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan1x4
        '
        Me.lblKazeiHyojunGakuNoKeisan1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan1x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan1x4.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan1x4.Location = New System.Drawing.Point(19, 754)
        Me.lblKazeiHyojunGakuNoKeisan1x4.Name = "lblKazeiHyojunGakuNoKeisan1x4"
        Me.lblKazeiHyojunGakuNoKeisan1x4.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan1x4.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan1x4.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan1x4.Text = "入"
        Me.lblKazeiHyojunGakuNoKeisan1x4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan1x3
        '
        Me.lblKazeiHyojunGakuNoKeisan1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan1x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan1x3.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan1x3.Location = New System.Drawing.Point(19, 712)
        Me.lblKazeiHyojunGakuNoKeisan1x3.Name = "lblKazeiHyojunGakuNoKeisan1x3"
        Me.lblKazeiHyojunGakuNoKeisan1x3.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan1x3.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan1x3.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan1x3.Text = "仕"
        Me.lblKazeiHyojunGakuNoKeisan1x3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan1x2
        '
        Me.lblKazeiHyojunGakuNoKeisan1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan1x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan1x2.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan1x2.Location = New System.Drawing.Point(19, 672)
        Me.lblKazeiHyojunGakuNoKeisan1x2.Name = "lblKazeiHyojunGakuNoKeisan1x2"
        Me.lblKazeiHyojunGakuNoKeisan1x2.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan1x2.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan1x2.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan1x2.Text = "税"
        Me.lblKazeiHyojunGakuNoKeisan1x2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiHyojunGakuNoKeisan1x1
        '
        Me.lblKazeiHyojunGakuNoKeisan1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunGakuNoKeisan1x1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiHyojunGakuNoKeisan1x1.IsVertical = True
        Me.lblKazeiHyojunGakuNoKeisan1x1.Location = New System.Drawing.Point(20, 630)
        Me.lblKazeiHyojunGakuNoKeisan1x1.Name = "lblKazeiHyojunGakuNoKeisan1x1"
        Me.lblKazeiHyojunGakuNoKeisan1x1.Size = New System.Drawing.Size(19, 18)
        Me.lblKazeiHyojunGakuNoKeisan1x1.TabIndex = 1817
        Me.lblKazeiHyojunGakuNoKeisan1x1.TabStop = False
        Me.lblKazeiHyojunGakuNoKeisan1x1.Text = "課"
        Me.lblKazeiHyojunGakuNoKeisan1x1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKazeiShiireKingaku1x3
        '
        Me.lblKazeiShiireKingaku1x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKazeiShiireKingaku1x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku1x3.Location = New System.Drawing.Point(391, 91)
        Me.lblKazeiShiireKingaku1x3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku1x3.Name = "lblKazeiShiireKingaku1x3"
        Me.lblKazeiShiireKingaku1x3.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiShiireKingaku1x3.TabIndex = 1816
        Me.lblKazeiShiireKingaku1x3.TabStop = False
        Me.lblKazeiShiireKingaku1x3.Text = "32"
        Me.lblKazeiShiireKingaku1x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiShiireKingaku2x3
        '
        Me.lblKazeiShiireKingaku2x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKazeiShiireKingaku2x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku2x3.Location = New System.Drawing.Point(393, 136)
        Me.lblKazeiShiireKingaku2x3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku2x3.Name = "lblKazeiShiireKingaku2x3"
        Me.lblKazeiShiireKingaku2x3.Size = New System.Drawing.Size(16, 16)
        Me.lblKazeiShiireKingaku2x3.TabIndex = 1815
        Me.lblKazeiShiireKingaku2x3.TabStop = False
        Me.lblKazeiShiireKingaku2x3.Text = "32"
        Me.lblKazeiShiireKingaku2x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiShiireKingaku3x5
        '
        Me.lblKazeiShiireKingaku3x5.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku3x5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.5!)
        Me.lblKazeiShiireKingaku3x5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku3x5.Location = New System.Drawing.Point(431, 178)
        Me.lblKazeiShiireKingaku3x5.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku3x5.Name = "lblKazeiShiireKingaku3x5"
        Me.lblKazeiShiireKingaku3x5.Size = New System.Drawing.Size(14, 14)
        Me.lblKazeiShiireKingaku3x5.TabIndex = 1815
        Me.lblKazeiShiireKingaku3x5.TabStop = False
        Me.lblKazeiShiireKingaku3x5.Text = "32"
        Me.lblKazeiShiireKingaku3x5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiShiireKingaku3x3
        '
        Me.lblKazeiShiireKingaku3x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku3x3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.5!)
        Me.lblKazeiShiireKingaku3x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku3x3.Location = New System.Drawing.Point(374, 178)
        Me.lblKazeiShiireKingaku3x3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku3x3.Name = "lblKazeiShiireKingaku3x3"
        Me.lblKazeiShiireKingaku3x3.Size = New System.Drawing.Size(14, 14)
        Me.lblKazeiShiireKingaku3x3.TabIndex = 1814
        Me.lblKazeiShiireKingaku3x3.TabStop = False
        Me.lblKazeiShiireKingaku3x3.Text = "32"
        Me.lblKazeiShiireKingaku3x3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKazeiShiireKingaku3x4
        '
        Me.lblKazeiShiireKingaku3x4.BackColor = System.Drawing.SystemColors.Control
        Me.lblKazeiShiireKingaku3x4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.5!)
        Me.lblKazeiShiireKingaku3x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKazeiShiireKingaku3x4.Location = New System.Drawing.Point(403, 178)
        Me.lblKazeiShiireKingaku3x4.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKazeiShiireKingaku3x4.Name = "lblKazeiShiireKingaku3x4"
        Me.lblKazeiShiireKingaku3x4.Size = New System.Drawing.Size(14, 14)
        Me.lblKazeiShiireKingaku3x4.TabIndex = 1813
        Me.lblKazeiShiireKingaku3x4.TabStop = False
        Me.lblKazeiShiireKingaku3x4.Text = "32"
        Me.lblKazeiShiireKingaku3x4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 923)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'txtKazeiShiireKingaku12C
        '
        Me.txtKazeiShiireKingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku12C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiShiireKingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12C.Location = New System.Drawing.Point(907, 550)
        Me.txtKazeiShiireKingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku12C.Name = "txtKazeiShiireKingaku12C"
        Me.txtKazeiShiireKingaku12C.ReadOnly = True
        Me.txtKazeiShiireKingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add0, GrapeCity.Win.Input.KeyActions.Subtract0, GrapeCity.Win.Input.KeyActions.Multiply0, GrapeCity.Win.Input.KeyActions.Divide0, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku12C.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12C.TabIndex = 20
        Me.txtKazeiShiireKingaku12C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKazeiShiireKingaku12C.Value = Nothing
        '
        'txtKazeiShiireKingaku12B
        '
        Me.txtKazeiShiireKingaku12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku12B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiShiireKingaku12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku12B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku12B.Location = New System.Drawing.Point(746, 550)
        Me.txtKazeiShiireKingaku12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku12B.Name = "txtKazeiShiireKingaku12B"
        Me.txtKazeiShiireKingaku12B.ReadOnly = True
        Me.txtKazeiShiireKingaku12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add0, GrapeCity.Win.Input.KeyActions.Subtract0, GrapeCity.Win.Input.KeyActions.Multiply0, GrapeCity.Win.Input.KeyActions.Divide0, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku12B.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku12B.TabIndex = 19
        Me.txtKazeiShiireKingaku12B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKazeiShiireKingaku12B.Value = Nothing
        '
        'txtKazeiShiireKingaku9C
        '
        Me.txtKazeiShiireKingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiShiireKingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9C.Location = New System.Drawing.Point(907, 421)
        Me.txtKazeiShiireKingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9C.Name = "txtKazeiShiireKingaku9C"
        Me.txtKazeiShiireKingaku9C.ReadOnly = True
        Me.txtKazeiShiireKingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add0, GrapeCity.Win.Input.KeyActions.Subtract0, GrapeCity.Win.Input.KeyActions.Multiply0, GrapeCity.Win.Input.KeyActions.Divide0, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku9C.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9C.TabIndex = 15
        Me.txtKazeiShiireKingaku9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKazeiShiireKingaku9C.Value = Nothing
        '
        'txtKazeiShiireKingaku9B
        '
        Me.txtKazeiShiireKingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku9B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiShiireKingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku9B.Location = New System.Drawing.Point(746, 421)
        Me.txtKazeiShiireKingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku9B.Name = "txtKazeiShiireKingaku9B"
        Me.txtKazeiShiireKingaku9B.ReadOnly = True
        Me.txtKazeiShiireKingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add0, GrapeCity.Win.Input.KeyActions.Subtract0, GrapeCity.Win.Input.KeyActions.Multiply0, GrapeCity.Win.Input.KeyActions.Divide0, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku9B.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku9B.TabIndex = 14
        Me.txtKazeiShiireKingaku9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKazeiShiireKingaku9B.Value = Nothing
        '
        'txtKazeiShiireKingaku13C
        '
        Me.txtKazeiShiireKingaku13C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku13C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiShiireKingaku13C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku13C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13C.Location = New System.Drawing.Point(907, 593)
        Me.txtKazeiShiireKingaku13C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku13C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku13C.Name = "txtKazeiShiireKingaku13C"
        Me.txtKazeiShiireKingaku13C.ReadOnly = True
        Me.txtKazeiShiireKingaku13C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add0, GrapeCity.Win.Input.KeyActions.Subtract0, GrapeCity.Win.Input.KeyActions.Multiply0, GrapeCity.Win.Input.KeyActions.Divide0, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku13C.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku13C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13C.TabIndex = 23
        Me.txtKazeiShiireKingaku13C.TabStop = False
        Me.txtKazeiShiireKingaku13C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKazeiShiireKingaku13C.Value = Nothing
        '
        'txtKazeiShiireKingaku13B
        '
        Me.txtKazeiShiireKingaku13B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku13B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiShiireKingaku13B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku13B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13B.Location = New System.Drawing.Point(746, 593)
        Me.txtKazeiShiireKingaku13B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku13B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku13B.Name = "txtKazeiShiireKingaku13B"
        Me.txtKazeiShiireKingaku13B.ReadOnly = True
        Me.txtKazeiShiireKingaku13B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add0, GrapeCity.Win.Input.KeyActions.Subtract0, GrapeCity.Win.Input.KeyActions.Multiply0, GrapeCity.Win.Input.KeyActions.Divide0, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku13B.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku13B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13B.TabIndex = 22
        Me.txtKazeiShiireKingaku13B.TabStop = False
        Me.txtKazeiShiireKingaku13B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKazeiShiireKingaku13B.Value = Nothing
        '
        'txtKazeiShiireKingaku13
        '
        Me.txtKazeiShiireKingaku13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku13.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKazeiShiireKingaku13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13.Location = New System.Drawing.Point(585, 593)
        Me.txtKazeiShiireKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku13.Name = "txtKazeiShiireKingaku13"
        Me.txtKazeiShiireKingaku13.ReadOnly = True
        Me.txtKazeiShiireKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add0, GrapeCity.Win.Input.KeyActions.Subtract0, GrapeCity.Win.Input.KeyActions.Multiply0, GrapeCity.Win.Input.KeyActions.Divide0, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiShiireKingaku13.Size = New System.Drawing.Size(156, 25)
        Me.txtKazeiShiireKingaku13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BesideRight, False, GrapeCity.Win.Input.Visibility.FocusedOrHovered, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13.TabIndex = 21
        Me.txtKazeiShiireKingaku13.TabStop = False
        Me.txtKazeiShiireKingaku13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKazeiShiireKingaku13.Value = Nothing
        '
        'lblKazeiShiireKingaku16No
        '
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku16No.Appearance = Appearance99
        Me.lblKazeiShiireKingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku16No.Location = New System.Drawing.Point(562, 885)
        Me.lblKazeiShiireKingaku16No.Name = "lblKazeiShiireKingaku16No"
        Me.lblKazeiShiireKingaku16No.Size = New System.Drawing.Size(20, 40)
        Me.lblKazeiShiireKingaku16No.TabIndex = 1806
        Me.lblKazeiShiireKingaku16No.Text = "⑯"
        '
        'lblKazeiShiireKingaku15No
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku15No.Appearance = Appearance100
        Me.lblKazeiShiireKingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku15No.Location = New System.Drawing.Point(562, 757)
        Me.lblKazeiShiireKingaku15No.Name = "lblKazeiShiireKingaku15No"
        Me.lblKazeiShiireKingaku15No.Size = New System.Drawing.Size(20, 127)
        Me.lblKazeiShiireKingaku15No.TabIndex = 1805
        Me.lblKazeiShiireKingaku15No.Text = "⑮"
        '
        'lblKazeiShiireKingaku14No
        '
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku14No.Appearance = Appearance101
        Me.lblKazeiShiireKingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku14No.Location = New System.Drawing.Point(562, 628)
        Me.lblKazeiShiireKingaku14No.Name = "lblKazeiShiireKingaku14No"
    End Sub

End Class
