Partial Class frmShzVR030Fuhyo53
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine89.LineWidth = 2
        Me.JalnorexLine89.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(2, 655)
        Me.JalnorexLine89.TabIndex = 3
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine90.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine90.LineWidth = 2
        Me.JalnorexLine90.Location = New System.Drawing.Point(2, 657)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine90.TabIndex = 2
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine91.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.LineWidth = 2
        Me.JalnorexLine91.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine91.TabIndex = 1
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine92.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine92.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 659)
        Me.JalnorexLine92.TabIndex = 0
        Me.JalnorexLine92.TabStop = False
        '
        'lblFhyo5_3Kingaku22x4
        '
        Me.lblFhyo5_3Kingaku22x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku22x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku22x4.Location = New System.Drawing.Point(188, 53)
        Me.lblFhyo5_3Kingaku22x4.Name = "lblFhyo5_3Kingaku22x4"
        Me.lblFhyo5_3Kingaku22x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku22x4.TabIndex = 12
        Me.lblFhyo5_3Kingaku22x4.Text = "⑭×90%＋(⑬－⑭)×80%"
        '
        'lblFhyo5_3Kingaku22x5
        '
        Appearance136.TextHAlignAsString = "Center"
        Me.lblFhyo5_3Kingaku22x5.Appearance = Appearance136
        Me.lblFhyo5_3Kingaku22x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku22x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku22x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku22x5.Location = New System.Drawing.Point(186, 67)
        Me.lblFhyo5_3Kingaku22x5.Name = "lblFhyo5_3Kingaku22x5"
        Me.lblFhyo5_3Kingaku22x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku22x5.TabIndex = 14
        Me.lblFhyo5_3Kingaku22x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku22x3
        '
        Me.lblFhyo5_3Kingaku22x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku22x3.Location = New System.Drawing.Point(161, 60)
        Me.lblFhyo5_3Kingaku22x3.Name = "lblFhyo5_3Kingaku22x3"
        Me.lblFhyo5_3Kingaku22x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku22x3.TabIndex = 13
        Me.lblFhyo5_3Kingaku22x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku22x1
        '
        Me.lblFhyo5_3Kingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku22x1.Location = New System.Drawing.Point(2, 48)
        Me.lblFhyo5_3Kingaku22x1.Name = "lblFhyo5_3Kingaku22x1"
        Me.lblFhyo5_3Kingaku22x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku22x1.TabIndex = 10
        Me.lblFhyo5_3Kingaku22x1.Text = "第一種事業及び第二種事業"
        '
        'lblSub3x3x2x2Title
        '
        Me.lblSub3x3x2x2Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x3x2x2Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x2Title.Location = New System.Drawing.Point(32, 1618)
        Me.lblSub3x3x2x2Title.Name = "lblSub3x3x2x2Title"
        Me.lblSub3x3x2x2Title.Size = New System.Drawing.Size(464, 16)
        Me.lblSub3x3x2x2Title.TabIndex = 8
        Me.lblSub3x3x2x2Title.Text = "（ロ）２種類の事業で75％以上"
        '
        'lblSub3x3x2x1Title
        '
        Me.lblSub3x3x2x1Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x3x2x1Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1Title.Location = New System.Drawing.Point(32, 1498)
        Me.lblSub3x3x2x1Title.Name = "lblSub3x3x2x1Title"
        Me.lblSub3x3x2x1Title.Size = New System.Drawing.Size(464, 16)
        Me.lblSub3x3x2x1Title.TabIndex = 9
        Me.lblSub3x3x2x1Title.Text = "（イ）１種類の事業で75％以上"
        '
        'lblSub3x3x2Title
        '
        Me.lblSub3x3x2Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x3x2Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2Title.Location = New System.Drawing.Point(20, 1482)
        Me.lblSub3x3x2Title.Name = "lblSub3x3x2Title"
        Me.lblSub3x3x2Title.Size = New System.Drawing.Size(464, 16)
        Me.lblSub3x3x2Title.TabIndex = 8
        Me.lblSub3x3x2Title.Text = "ロ 特例計算を適用する場合"
        '
        'pnlSub3x3x2x1
        '
        Me.pnlSub3x3x2x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblFhyo5_3Kingaku21x2)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblFhyo5_3Kingaku21x1)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblFhyo5_3Kingaku21NoMaruKigo)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1Yen1)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1Yen2)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1Yen3)
        Me.pnlSub3x3x2x1.Controls.Add(Me.txtFhyo5_3Kingaku21B)
        Me.pnlSub3x3x2x1.Controls.Add(Me.txtFhyo5_3Kingaku21A)
        Me.pnlSub3x3x2x1.Controls.Add(Me.txtFhyo5_3Kingaku21C)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblFhyo5_3Kingaku21No)
        Me.pnlSub3x3x2x1.Controls.Add(Me.JalnorexLine67)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1ZeiritsuC2)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1ZeiritsuC1)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1ZeiritsuB2)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1ZeiritsuB1)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1ZeiritsuA2)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1ZeiritsuA1)
        Me.pnlSub3x3x2x1.Controls.Add(Me.JalnorexLine69)
        Me.pnlSub3x3x2x1.Controls.Add(Me.JalnorexLine70)
        Me.pnlSub3x3x2x1.Controls.Add(Me.lblSub3x3x2x1KeisanshikiKubun)
        Me.pnlSub3x3x2x1.Controls.Add(Me.JalnorexLine71)
        Me.pnlSub3x3x2x1.Controls.Add(Me.JalnorexLine72)
        Me.pnlSub3x3x2x1.Controls.Add(Me.JalnorexLine73)
        Me.pnlSub3x3x2x1.Controls.Add(Me.JalnorexLine74)
        Me.pnlSub3x3x2x1.Controls.Add(Me.JalnorexLine75)
        Me.pnlSub3x3x2x1.Controls.Add(Me.JalnorexLine76)
        Me.pnlSub3x3x2x1.Location = New System.Drawing.Point(1, 1514)
        Me.pnlSub3x3x2x1.Name = "pnlSub3x3x2x1"
        Me.pnlSub3x3x2x1.Size = New System.Drawing.Size(823, 86)
        Me.pnlSub3x3x2x1.TabIndex = 7
        '
        'lblFhyo5_3Kingaku21x2
        '
        Me.lblFhyo5_3Kingaku21x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku21x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.lblFhyo5_3Kingaku21x2.JustifyFull = True
        Me.lblFhyo5_3Kingaku21x2.JustifyPaddingLeft = 10
        Me.lblFhyo5_3Kingaku21x2.JustifyPaddingRight = 10
        Me.lblFhyo5_3Kingaku21x2.Location = New System.Drawing.Point(15, 64)
        Me.lblFhyo5_3Kingaku21x2.Name = "lblFhyo5_3Kingaku21x2"
        Me.lblFhyo5_3Kingaku21x2.Size = New System.Drawing.Size(308, 14)
        Me.lblFhyo5_3Kingaku21x2.TabIndex = 10
        Me.lblFhyo5_3Kingaku21x2.Text = "④×みなし仕入率（90％・80％・70％・60％・50％・40％）"
        '
        'lblFhyo5_3Kingaku21x1
        '
        Me.lblFhyo5_3Kingaku21x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku21x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.lblFhyo5_3Kingaku21x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku21x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku21x1.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku21x1.Location = New System.Drawing.Point(15, 50)
        Me.lblFhyo5_3Kingaku21x1.Name = "lblFhyo5_3Kingaku21x1"
        Me.lblFhyo5_3Kingaku21x1.Size = New System.Drawing.Size(308, 14)
        Me.lblFhyo5_3Kingaku21x1.TabIndex = 9
        Me.lblFhyo5_3Kingaku21x1.Text = "（⑦C/⑥C･⑧C/⑥C･⑨C/⑥C･⑩C/⑥C･⑪C/⑥C･⑫C/⑥C）≧75％"
        '
        'lblFhyo5_3Kingaku21NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku21NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku21NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku21NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku21NoMaruKigo.Location = New System.Drawing.Point(339, 56)
        Me.lblFhyo5_3Kingaku21NoMaruKigo.Name = "lblFhyo5_3Kingaku21NoMaruKigo"
        Me.lblFhyo5_3Kingaku21NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku21NoMaruKigo.TabIndex = 1798
        Me.lblFhyo5_3Kingaku21NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku21NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblSub3x3x2x1Yen1
        '
        Me.lblSub3x3x2x1Yen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1Yen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1Yen1.Location = New System.Drawing.Point(496, 45)
        Me.lblSub3x3x2x1Yen1.Name = "lblSub3x3x2x1Yen1"
        Me.lblSub3x3x2x1Yen1.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x2x1Yen1.TabIndex = 1796
        Me.lblSub3x3x2x1Yen1.Text = "円"
        '
        'lblSub3x3x2x1Yen2
        '
        Me.lblSub3x3x2x1Yen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1Yen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1Yen2.Location = New System.Drawing.Point(651, 45)
        Me.lblSub3x3x2x1Yen2.Name = "lblSub3x3x2x1Yen2"
        Me.lblSub3x3x2x1Yen2.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x2x1Yen2.TabIndex = 1795
        Me.lblSub3x3x2x1Yen2.Text = "円"
        '
        'lblSub3x3x2x1Yen3
        '
        Me.lblSub3x3x2x1Yen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1Yen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1Yen3.Location = New System.Drawing.Point(806, 45)
        Me.lblSub3x3x2x1Yen3.Name = "lblSub3x3x2x1Yen3"
        Me.lblSub3x3x2x1Yen3.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x2x1Yen3.TabIndex = 1794
        Me.lblSub3x3x2x1Yen3.Text = "円"
        '
        'txtFhyo5_3Kingaku21B
        '
        Me.txtFhyo5_3Kingaku21B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku21B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku21B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_3Kingaku21B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku21B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku21B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku21B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku21B.Location = New System.Drawing.Point(520, 57)
        Me.txtFhyo5_3Kingaku21B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku21B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku21B.Name = "txtFhyo5_3Kingaku21B"
        Me.txtFhyo5_3Kingaku21B.ReadOnly = True
        Me.txtFhyo5_3Kingaku21B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.CommitAndMoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo5_3Kingaku21B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku21B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku21B.TabIndex = 97
        Me.txtFhyo5_3Kingaku21B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku21B.Value = Nothing
        '
        'txtFhyo5_3Kingaku21A
        '
        Me.txtFhyo5_3Kingaku21A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku21A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku21A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_3Kingaku21A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku21A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku21A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku21A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku21A.Location = New System.Drawing.Point(365, 57)
        Me.txtFhyo5_3Kingaku21A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku21A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku21A.Name = "txtFhyo5_3Kingaku21A"
        Me.txtFhyo5_3Kingaku21A.ReadOnly = True
        Me.txtFhyo5_3Kingaku21A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.CommitAndMoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo5_3Kingaku21A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku21A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku21A.TabIndex = 96
        Me.txtFhyo5_3Kingaku21A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku21A.Value = Nothing
        '
        'txtFhyo5_3Kingaku21C
        '
        Me.txtFhyo5_3Kingaku21C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku21C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku21C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFhyo5_3Kingaku21C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku21C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku21C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku21C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku21C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku21C.Location = New System.Drawing.Point(675, 57)
        Me.txtFhyo5_3Kingaku21C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku21C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku21C.Name = "txtFhyo5_3Kingaku21C"
        Me.txtFhyo5_3Kingaku21C.ReadOnly = True
        Me.txtFhyo5_3Kingaku21C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.CommitAndMoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo5_3Kingaku21C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku21C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku21C.TabIndex = 98
        Me.txtFhyo5_3Kingaku21C.TabStop = False
        Me.txtFhyo5_3Kingaku21C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFhyo5_3Kingaku21C.Value = Nothing
        '
        'lblFhyo5_3Kingaku21No
        '
        Appearance137.TextHAlignAsString = "Center"
        Appearance137.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku21No.Appearance = Appearance137
        Me.lblFhyo5_3Kingaku21No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku21No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku21No.Location = New System.Drawing.Point(338, 44)
        Me.lblFhyo5_3Kingaku21No.Name = "lblFhyo5_3Kingaku21No"
        Me.lblFhyo5_3Kingaku21No.Size = New System.Drawing.Size(18, 39)
        Me.lblFhyo5_3Kingaku21No.TabIndex = 11
        Me.lblFhyo5_3Kingaku21No.Text = "21"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine67.Location = New System.Drawing.Point(336, 43)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine67.TabIndex = 65
        Me.JalnorexLine67.TabStop = False
        '
        'lblSub3x3x2x1ZeiritsuC2
        '
        Appearance138.TextHAlignAsString = "Center"
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x1ZeiritsuC2.Appearance = Appearance138
        Me.lblSub3x3x2x1ZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1ZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1ZeiritsuC2.Location = New System.Drawing.Point(668, 22)
        Me.lblSub3x3x2x1ZeiritsuC2.Name = "lblSub3x3x2x1ZeiritsuC2"
        Me.lblSub3x3x2x1ZeiritsuC2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x1ZeiritsuC2.TabIndex = 8
        Me.lblSub3x3x2x1ZeiritsuC2.Text = "（Ａ＋Ｂ）"
        '
        'lblSub3x3x2x1ZeiritsuC1
        '
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x2x1ZeiritsuC1.Appearance = Appearance139
        Me.lblSub3x3x2x1ZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1ZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1ZeiritsuC1.Location = New System.Drawing.Point(668, 2)
        Me.lblSub3x3x2x1ZeiritsuC1.Name = "lblSub3x3x2x1ZeiritsuC1"
        Me.lblSub3x3x2x1ZeiritsuC1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x1ZeiritsuC1.TabIndex = 7
        Me.lblSub3x3x2x1ZeiritsuC1.Text = "合計 Ｃ"
        '
        'lblSub3x3x2x1ZeiritsuB2
        '
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x1ZeiritsuB2.Appearance = Appearance140
        Me.lblSub3x3x2x1ZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1ZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1ZeiritsuB2.Location = New System.Drawing.Point(514, 22)
        Me.lblSub3x3x2x1ZeiritsuB2.Name = "lblSub3x3x2x1ZeiritsuB2"
        Me.lblSub3x3x2x1ZeiritsuB2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x1ZeiritsuB2.TabIndex = 6
        Me.lblSub3x3x2x1ZeiritsuB2.Text = "Ｂ"
        '
        'lblSub3x3x2x1ZeiritsuB1
        '
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x2x1ZeiritsuB1.Appearance = Appearance141
        Me.lblSub3x3x2x1ZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1ZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1ZeiritsuB1.Location = New System.Drawing.Point(514, 2)
        Me.lblSub3x3x2x1ZeiritsuB1.Name = "lblSub3x3x2x1ZeiritsuB1"
        Me.lblSub3x3x2x1ZeiritsuB1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x1ZeiritsuB1.TabIndex = 5
        Me.lblSub3x3x2x1ZeiritsuB1.Text = "税率7.8％適用分"
        '
        'lblSub3x3x2x1ZeiritsuA2
        '
        Appearance142.TextHAlignAsString = "Center"
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x1ZeiritsuA2.Appearance = Appearance142
        Me.lblSub3x3x2x1ZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1ZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1ZeiritsuA2.Location = New System.Drawing.Point(359, 22)
        Me.lblSub3x3x2x1ZeiritsuA2.Name = "lblSub3x3x2x1ZeiritsuA2"
        Me.lblSub3x3x2x1ZeiritsuA2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x1ZeiritsuA2.TabIndex = 4
        Me.lblSub3x3x2x1ZeiritsuA2.Text = "Ａ"
        '
        'lblSub3x3x2x1ZeiritsuA1
        '
        Appearance143.TextHAlignAsString = "Center"
        Appearance143.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x2x1ZeiritsuA1.Appearance = Appearance143
        Me.lblSub3x3x2x1ZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1ZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1ZeiritsuA1.Location = New System.Drawing.Point(359, 2)
        Me.lblSub3x3x2x1ZeiritsuA1.Name = "lblSub3x3x2x1ZeiritsuA1"
        Me.lblSub3x3x2x1ZeiritsuA1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x1ZeiritsuA1.TabIndex = 3
        Me.lblSub3x3x2x1ZeiritsuA1.Text = "税率6.24％適用分"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine69.Location = New System.Drawing.Point(666, 0)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine69.TabIndex = 54
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine70.Location = New System.Drawing.Point(511, 0)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine70.TabIndex = 53
        Me.JalnorexLine70.TabStop = False
        '
        'lblSub3x3x2x1KeisanshikiKubun
        '
        Appearance144.TextHAlignAsString = "Center"
        Appearance144.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x1KeisanshikiKubun.Appearance = Appearance144
        Me.lblSub3x3x2x1KeisanshikiKubun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x1KeisanshikiKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x1KeisanshikiKubun.Location = New System.Drawing.Point(2, 2)
        Me.lblSub3x3x2x1KeisanshikiKubun.Name = "lblSub3x3x2x1KeisanshikiKubun"
        Me.lblSub3x3x2x1KeisanshikiKubun.Size = New System.Drawing.Size(354, 40)
        Me.lblSub3x3x2x1KeisanshikiKubun.TabIndex = 0
        Me.lblSub3x3x2x1KeisanshikiKubun.Text = "控除対象仕入税額の計算式区分"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine71.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine71.TabIndex = 51
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine72.TabIndex = 52
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine73.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine73.LineWidth = 2
        Me.JalnorexLine73.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine73.TabIndex = 3
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine74.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine74.TabIndex = 16
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine75.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine75.LineWidth = 2
        Me.JalnorexLine75.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine75.TabIndex = 1
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine76.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine76.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine76.LineWidth = 2
        Me.JalnorexLine76.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(2, 86)
        Me.JalnorexLine76.TabIndex = 0
        Me.JalnorexLine76.TabStop = False
        '
        'lblSub3x3x1Title
        '
        Me.lblSub3x3x1Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x3x1Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x1Title.Location = New System.Drawing.Point(20, 1362)
        Me.lblSub3x3x1Title.Name = "lblSub3x3x1Title"
        Me.lblSub3x3x1Title.Size = New System.Drawing.Size(464, 16)
        Me.lblSub3x3x1Title.TabIndex = 7
        Me.lblSub3x3x1Title.Text = "イ 原則計算を適用する場合"
        '
        'lblSub3x2Comment1x2
        '
        Me.lblSub3x2Comment1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x2Comment1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2Comment1x2.Location = New System.Drawing.Point(8, 1310)
        Me.lblSub3x2Comment1x2.Name = "lblSub3x2Comment1x2"
        Me.lblSub3x2Comment1x2.Size = New System.Drawing.Size(610, 16)
        Me.lblSub3x2Comment1x2.TabIndex = 6
        Me.lblSub3x2Comment1x2.Text = "　なお、印刷の際は2段書きで上段に0円、下段の括弧内にマイナス金額を出力します。"
        '
        'lblSub3x2Comment1x1
        '
        Me.lblSub3x2Comment1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x2Comment1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x2Comment1x1.Location = New System.Drawing.Point(8, 1291)
        Me.lblSub3x2Comment1x1.Name = "lblSub3x2Comment1x1"
        Me.lblSub3x2Comment1x1.Size = New System.Drawing.Size(464, 16)
        Me.lblSub3x2Comment1x1.TabIndex = 6
        Me.lblSub3x2Comment1x1.Text = "※マイナス金額は0円として扱われます。"
        '
        'lblSub3x3Title
        '
        Me.lblSub3x3Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x3Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3Title.Location = New System.Drawing.Point(8, 1340)
        Me.lblSub3x3Title.Name = "lblSub3x3Title"
        Me.lblSub3x3Title.Size = New System.Drawing.Size(464, 16)
        Me.lblSub3x3Title.TabIndex = 6
        Me.lblSub3x3Title.Text = "(3) 控除対象仕入税額の計算式区分の明細"
        '
        'pnlSub3x3x1
        '
        Me.pnlSub3x3x1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub3x3x1.Controls.Add(Me.lnFhyo5_3Kingaku20x5)
        Me.pnlSub3x3x1.Controls.Add(Me.lnFhyo5_3Kingaku20x6)
        Me.pnlSub3x3x1.Controls.Add(Me.lnFhyo5_3Kingaku20x3)
    End Sub

End Class
