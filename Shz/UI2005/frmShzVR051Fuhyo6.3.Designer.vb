Imports Jalnorex.Ixvorio.Framework.UI
Partial Class frmShzVR051Fuhyo6
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFhyo6Kingaku2
        '
        Me.lblFhyo6Kingaku2.JustifyPaddingRight = 1
        Me.lblFhyo6Kingaku2.Location = New System.Drawing.Point(3, 119)
        Me.lblFhyo6Kingaku2.Name = "lblFhyo6Kingaku2"
        Me.lblFhyo6Kingaku2.Size = New System.Drawing.Size(200, 14)
        Me.lblFhyo6Kingaku2.TabIndex = 1000
        Me.lblFhyo6Kingaku2.Text = "課税標準額"
        '
        'lblFhyo6Kingaku1x1
        '
        Appearance143.TextVAlignAsString = "Middle"
        Me.lblFhyo6Kingaku1x1.Appearance = Appearance143
        Me.lblFhyo6Kingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo6Kingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo6Kingaku1x1.JustifyFull = True
        Me.lblFhyo6Kingaku1x1.JustifyPaddingLeft = 1
        Me.lblFhyo6Kingaku1x1.JustifyPaddingRight = 1
        Me.lblFhyo6Kingaku1x1.Location = New System.Drawing.Point(3, 62)
        Me.lblFhyo6Kingaku1x1.Name = "lblFhyo6Kingaku1x1"
        Me.lblFhyo6Kingaku1x1.Size = New System.Drawing.Size(200, 14)
        Me.lblFhyo6Kingaku1x1.TabIndex = 1000
        Me.lblFhyo6Kingaku1x1.Text = "課税資産の譲渡等"
        '
        'lblFhyo6Kingaku1No
        '
        Appearance132.TextHAlignAsString = "Center"
        Appearance132.TextVAlignAsString = "Middle"
        Me.lblFhyo6Kingaku1No.Appearance = Appearance132
        Me.lblFhyo6Kingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo6Kingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo6Kingaku1No.Location = New System.Drawing.Point(208, 53)
        Me.lblFhyo6Kingaku1No.Name = "lblFhyo6Kingaku1No"
        Me.lblFhyo6Kingaku1No.Size = New System.Drawing.Size(19, 44)
        Me.lblFhyo6Kingaku1No.TabIndex = 46
        Me.lblFhyo6Kingaku1No.Text = "①"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 50)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(367, 2)
        Me.JalnorexLine63.TabIndex = 928
        Me.JalnorexLine63.TabStop = False
        '
        'lblFhyo6Kingaku2No
        '
        Appearance133.TextHAlignAsString = "Center"
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblFhyo6Kingaku2No.Appearance = Appearance133
        Me.lblFhyo6Kingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo6Kingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo6Kingaku2No.Location = New System.Drawing.Point(208, 103)
        Me.lblFhyo6Kingaku2No.Name = "lblFhyo6Kingaku2No"
        Me.lblFhyo6Kingaku2No.Size = New System.Drawing.Size(19, 44)
        Me.lblFhyo6Kingaku2No.TabIndex = 58
        Me.lblFhyo6Kingaku2No.Text = "②"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 100)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(234, 1)
        Me.JalnorexLine62.TabIndex = 927
        Me.JalnorexLine62.TabStop = False
        '
        'lblFhyo6Kingaku3No
        '
        Appearance134.TextHAlignAsString = "Center"
        Appearance134.TextVAlignAsString = "Middle"
        Me.lblFhyo6Kingaku3No.Appearance = Appearance134
        Me.lblFhyo6Kingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo6Kingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo6Kingaku3No.Location = New System.Drawing.Point(208, 153)
        Me.lblFhyo6Kingaku3No.Name = "lblFhyo6Kingaku3No"
        Me.lblFhyo6Kingaku3No.Size = New System.Drawing.Size(19, 44)
        Me.lblFhyo6Kingaku3No.TabIndex = 59
        Me.lblFhyo6Kingaku3No.Text = "③"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine61.Location = New System.Drawing.Point(0, 200)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(234, 1)
        Me.JalnorexLine61.TabIndex = 925
        Me.JalnorexLine61.TabStop = False
        '
        'lblFhyo6Kingaku4No
        '
        Appearance135.TextHAlignAsString = "Center"
        Appearance135.TextVAlignAsString = "Middle"
        Me.lblFhyo6Kingaku4No.Appearance = Appearance135
        Me.lblFhyo6Kingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo6Kingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo6Kingaku4No.Location = New System.Drawing.Point(208, 203)
        Me.lblFhyo6Kingaku4No.Name = "lblFhyo6Kingaku4No"
        Me.lblFhyo6Kingaku4No.Size = New System.Drawing.Size(19, 44)
        Me.lblFhyo6Kingaku4No.TabIndex = 60
        Me.lblFhyo6Kingaku4No.Text = "④"
        '
        'lblFhyo6Kingaku5No
        '
        Appearance136.TextHAlignAsString = "Center"
        Appearance136.TextVAlignAsString = "Middle"
        Me.lblFhyo6Kingaku5No.Appearance = Appearance136
        Me.lblFhyo6Kingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo6Kingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo6Kingaku5No.Location = New System.Drawing.Point(208, 253)
        Me.lblFhyo6Kingaku5No.Name = "lblFhyo6Kingaku5No"
        Me.lblFhyo6Kingaku5No.Size = New System.Drawing.Size(19, 44)
        Me.lblFhyo6Kingaku5No.TabIndex = 62
        Me.lblFhyo6Kingaku5No.Text = "⑤"
        '
        'lblFhyo6Kingaku6No
        '
        Appearance142.TextHAlignAsString = "Center"
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblFhyo6Kingaku6No.Appearance = Appearance142
        Me.lblFhyo6Kingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo6Kingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo6Kingaku6No.Location = New System.Drawing.Point(208, 303)
        Me.lblFhyo6Kingaku6No.Name = "lblFhyo6Kingaku6No"
        Me.lblFhyo6Kingaku6No.Size = New System.Drawing.Size(19, 44)
        Me.lblFhyo6Kingaku6No.TabIndex = 64
        Me.lblFhyo6Kingaku6No.Text = "⑥"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(229, 3)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 350)
        Me.JalnorexLine3.TabIndex = 607
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine57.Location = New System.Drawing.Point(0, 300)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(234, 1)
        Me.JalnorexLine57.TabIndex = 920
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine42.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 348)
        Me.JalnorexLine42.TabIndex = 606
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(230, 2)
        Me.JalnorexLine50.TabIndex = 608
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 350)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(230, 2)
        Me.JalnorexLine51.TabIndex = 609
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(204, 50)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 300)
        Me.JalnorexLine41.TabIndex = 893
        Me.JalnorexLine41.TabStop = False
        '
        'lblKbn
        '
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance145
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyPaddingLeft = 120
        Me.lblKbn.JustifyPaddingRight = 120
        Me.lblKbn.Location = New System.Drawing.Point(2, 2)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(228, 48)
        Me.lblKbn.TabIndex = 629
        Me.lblKbn.Text = "　　　区　　　　　　　　分"
        '
        'pnlKingaku
        '
        Me.pnlKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine11)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku6A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku4B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku4A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku6B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku5B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku5A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku2B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku2A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku1B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku1A)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA1x2)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku1C)
        Me.pnlKingaku.Controls.Add(Me.lblYen3)
        Me.pnlKingaku.Controls.Add(Me.lblYen2)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKingaku.Controls.Add(Me.lblYen1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku6C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku2C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku3C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku5C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku4C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku3B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo6Kingaku3A)
        Me.pnlKingaku.Controls.Add(Me.lblTotalC1x1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalC1x2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB1x1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB1x2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA1x1)
        Me.pnlKingaku.Location = New System.Drawing.Point(230, 38)
        Me.pnlKingaku.Name = "pnlKingaku"
        Me.pnlKingaku.Size = New System.Drawing.Size(462, 352)
        Me.pnlKingaku.TabIndex = 2
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 350)
        Me.JalnorexLine11.TabIndex = 607
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(307, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 350)
        Me.JalnorexLine32.TabIndex = 904
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(154, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 350)
        Me.JalnorexLine31.TabIndex = 903
        Me.JalnorexLine31.TabStop = False
        Me.JalnorexLine31.Text = "ｃ"
        '
        'txtFhyo6Kingaku6A
        '
        Me.txtFhyo6Kingaku6A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo6Kingaku6A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo6Kingaku6A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo6Kingaku6A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo6Kingaku6A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo6Kingaku6A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku6A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo6Kingaku6A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo6Kingaku6A.Location = New System.Drawing.Point(9, 313)
        Me.txtFhyo6Kingaku6A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo6Kingaku6A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo6Kingaku6A.Name = "txtFhyo6Kingaku6A"
        Me.txtFhyo6Kingaku6A.ReadOnly = True
        Me.txtFhyo6Kingaku6A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo6Kingaku6A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo6Kingaku6A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku6A.TabIndex = 15
        Me.txtFhyo6Kingaku6A.TabStop = False
        Me.txtFhyo6Kingaku6A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo6Kingaku6A.Value = Nothing
        '
        'txtFhyo6Kingaku4B
        '
        Me.txtFhyo6Kingaku4B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo6Kingaku4B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo6Kingaku4B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo6Kingaku4B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku4B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo6Kingaku4B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo6Kingaku4B.Location = New System.Drawing.Point(162, 213)
        Me.txtFhyo6Kingaku4B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo6Kingaku4B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo6Kingaku4B.Name = "txtFhyo6Kingaku4B"
        Me.txtFhyo6Kingaku4B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo6Kingaku4B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo6Kingaku4B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku4B.TabIndex = 10
        Me.txtFhyo6Kingaku4B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo6Kingaku4B.Value = Nothing
        '
        'txtFhyo6Kingaku4A
        '
        Me.txtFhyo6Kingaku4A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo6Kingaku4A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo6Kingaku4A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo6Kingaku4A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku4A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo6Kingaku4A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo6Kingaku4A.Location = New System.Drawing.Point(9, 213)
        Me.txtFhyo6Kingaku4A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo6Kingaku4A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo6Kingaku4A.Name = "txtFhyo6Kingaku4A"
        Me.txtFhyo6Kingaku4A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo6Kingaku4A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo6Kingaku4A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku4A.TabIndex = 9
        Me.txtFhyo6Kingaku4A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo6Kingaku4A.Value = Nothing
        '
        'txtFhyo6Kingaku6B
        '
        Me.txtFhyo6Kingaku6B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo6Kingaku6B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo6Kingaku6B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo6Kingaku6B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo6Kingaku6B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo6Kingaku6B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku6B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo6Kingaku6B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo6Kingaku6B.Location = New System.Drawing.Point(162, 313)
        Me.txtFhyo6Kingaku6B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo6Kingaku6B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo6Kingaku6B.Name = "txtFhyo6Kingaku6B"
        Me.txtFhyo6Kingaku6B.ReadOnly = True
        Me.txtFhyo6Kingaku6B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo6Kingaku6B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo6Kingaku6B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku6B.TabIndex = 16
        Me.txtFhyo6Kingaku6B.TabStop = False
        Me.txtFhyo6Kingaku6B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo6Kingaku6B.Value = Nothing
        '
        'txtFhyo6Kingaku5B
        '
        Me.txtFhyo6Kingaku5B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo6Kingaku5B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo6Kingaku5B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo6Kingaku5B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku5B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo6Kingaku5B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo6Kingaku5B.Location = New System.Drawing.Point(162, 263)
        Me.txtFhyo6Kingaku5B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo6Kingaku5B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo6Kingaku5B.Name = "txtFhyo6Kingaku5B"
        Me.txtFhyo6Kingaku5B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo6Kingaku5B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo6Kingaku5B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku5B.TabIndex = 13
        Me.txtFhyo6Kingaku5B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo6Kingaku5B.Value = Nothing
        '
        'txtFhyo6Kingaku5A
        '
        Me.txtFhyo6Kingaku5A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo6Kingaku5A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo6Kingaku5A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo6Kingaku5A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku5A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo6Kingaku5A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo6Kingaku5A.Location = New System.Drawing.Point(9, 263)
        Me.txtFhyo6Kingaku5A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo6Kingaku5A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo6Kingaku5A.Name = "txtFhyo6Kingaku5A"
        Me.txtFhyo6Kingaku5A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo6Kingaku5A.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo6Kingaku5A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku5A.TabIndex = 12
        Me.txtFhyo6Kingaku5A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo6Kingaku5A.Value = Nothing
        '
        'txtFhyo6Kingaku2B
        '
        Me.txtFhyo6Kingaku2B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo6Kingaku2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo6Kingaku2B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo6Kingaku2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo6Kingaku2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo6Kingaku2B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo6Kingaku2B.Location = New System.Drawing.Point(162, 113)
        Me.txtFhyo6Kingaku2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo6Kingaku2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo6Kingaku2B.Name = "txtFhyo6Kingaku2B"
        Me.txtFhyo6Kingaku2B.ReadOnly = True
        Me.txtFhyo6Kingaku2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo6Kingaku2B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo6Kingaku2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku2B.TabIndex = 4
        Me.txtFhyo6Kingaku2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo6Kingaku2B.Value = Nothing
        '
        'txtFhyo6Kingaku2A
        '
        Me.txtFhyo6Kingaku2A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo6Kingaku2A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo6Kingaku2A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo6Kingaku2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo6Kingaku2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo6Kingaku2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo6Kingaku2A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo6Kingaku2A.Location = New System.Drawing.Point(9, 113)
        Me.txtFhyo6Kingaku2A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo6Kingaku2A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo6Kingaku2A.Name = "txtFhyo6Kingaku2A"
        Me.txtFhyo6Kingaku2A.ReadOnly = True
    End Sub

End Class
