Partial Public Class frmShz8PerFuhyo22
    Inherits frmShz8PerTreePageBase

#Region "コントロール初期化"

    ''' <summary>
    ''' コントロールの初期化を行います
    ''' </summary>
    ''' <remarks>※デザイナー上でコントロールを追加した時は
    ''' 親フォームではなくこのクラスに追記してください</remarks>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlKingaku
        '
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine120)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine30)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine29)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine28)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine27)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine24)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine23)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine22)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine21)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine20)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine18)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine17)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine16)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine15)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine14)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine13)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine11)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku1A)
        Me.pnlKingaku.Controls.Add(Me.lblYen1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku22D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku21D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku20D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku19D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku18D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku17D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku16D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku15D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku14D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku13D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku12D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku11D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku10D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku9D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku8D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku7D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku6D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku5D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku4D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku3D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku2D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku22C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku21C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku20C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku19C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku18C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku17C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku16C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku15C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku14C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku13C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku12C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku11C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku10C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku9C)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku22B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku21B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku20B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku19B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku18B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku17B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku16B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku15B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku14B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku13B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku12B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku11B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku10B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku9B)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku8A)
        Me.pnlKingaku.Controls.Add(Me.lblTotalD1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalD2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA1)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku21A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku20A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku22A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku19A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku18A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku15A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku14A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku11A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku10A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku9A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku17A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku16A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku12A)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo22Kingaku13A)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKingaku.Location = New System.Drawing.Point(368, 1)
        Me.pnlKingaku.Name = "pnlKingaku"
        Me.pnlKingaku.Size = New System.Drawing.Size(575, 987)
        Me.pnlKingaku.TabIndex = 2
        '
        'txtFhyo22Kingaku1B
        '
        Me.txtFhyo22Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo22Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.Instant
        Me.txtFhyo22Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku1B.Location = New System.Drawing.Point(146, 57)
        Me.txtFhyo22Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku1B.Name = "txtFhyo22Kingaku1B"
        Me.txtFhyo22Kingaku1B.ReadOnly = True
        Me.txtFhyo22Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku1B.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku1B.TabIndex = 4
        Me.txtFhyo22Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku1B.Value = Nothing
        '
        'lblZeiritsuA2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblZeiritsuA2.Appearance = Appearance4
        Me.lblZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuA2.JustifyPaddingLeft = 30
        Me.lblZeiritsuA2.JustifyPaddingRight = 30
        Me.lblZeiritsuA2.Location = New System.Drawing.Point(1, 21)
        Me.lblZeiritsuA2.Name = "lblZeiritsuA2"
        Me.lblZeiritsuA2.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuA2.TabIndex = 674
        Me.lblZeiritsuA2.Text = "Ａ"
        '
        'lblZeiritsuB2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Top"
        Me.lblZeiritsuB2.Appearance = Appearance5
        Me.lblZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuB2.JustifyPaddingLeft = 30
        Me.lblZeiritsuB2.JustifyPaddingRight = 30
        Me.lblZeiritsuB2.Location = New System.Drawing.Point(144, 21)
        Me.lblZeiritsuB2.Name = "lblZeiritsuB2"
        Me.lblZeiritsuB2.Size = New System.Drawing.Size(142, 19)
        Me.lblZeiritsuB2.TabIndex = 677
        Me.lblZeiritsuB2.Text = "Ｂ"
        '
        'txtFhyo22Kingaku1D
        '
        Me.txtFhyo22Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo22Kingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.Instant
        Me.txtFhyo22Kingaku1D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo22Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo22Kingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo22Kingaku1D.Location = New System.Drawing.Point(432, 57)
        Me.txtFhyo22Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo22Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo22Kingaku1D.Name = "txtFhyo22Kingaku1D"
        Me.txtFhyo22Kingaku1D.ReadOnly = True
        Me.txtFhyo22Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo22Kingaku1D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo22Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo22Kingaku1D.TabIndex = 6
        Me.txtFhyo22Kingaku1D.TabStop = False
        Me.txtFhyo22Kingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo22Kingaku1D.Value = Nothing
        '
        'lblYen4
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance6
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(544, 43)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 15)
        Me.lblYen4.TabIndex = 896
        Me.lblYen4.Text = "円"
        '
        'lblYen3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance7
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(412, 43)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 895
        Me.lblYen3.Text = "円"
        '
        'lblYen2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance9
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(269, 43)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 894
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine139.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine139.Location = New System.Drawing.Point(287, 330)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine139.TabIndex = 721
        Me.JalnorexLine139.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine138.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine138.Location = New System.Drawing.Point(287, 289)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine138.TabIndex = 720
        Me.JalnorexLine138.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine137.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine137.Location = New System.Drawing.Point(287, 248)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine137.TabIndex = 719
        Me.JalnorexLine137.TabStop = False
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine136.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine136.Location = New System.Drawing.Point(287, 207)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine136.TabIndex = 718
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine135.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine135.Location = New System.Drawing.Point(287, 166)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine135.TabIndex = 717
        Me.JalnorexLine135.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine134.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine134.Location = New System.Drawing.Point(287, 125)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine134.TabIndex = 716
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine133.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine133.Location = New System.Drawing.Point(287, 84)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine133.TabIndex = 715
        Me.JalnorexLine133.TabStop = False
        '
        'txtKazeiUriageRate
        '
        Me.txtKazeiUriageRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriageRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.ClearAction = GrapeCity.Win.Input.ClearAction.Instant
        Me.txtKazeiUriageRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageRate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
        Me.txtKazeiUriageRate.Location = New System.Drawing.Point(452, 335)
        Me.txtKazeiUriageRate.MaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.txtKazeiUriageRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRate.Name = "txtKazeiUriageRate"
        Me.txtKazeiUriageRate.ReadOnly = True
        Me.txtKazeiUriageRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiUriageRate.Size = New System.Drawing.Size(50, 20)
        Me.txtKazeiUriageRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRate.TabIndex = 13
        Me.txtKazeiUriageRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiUriageRate.Value = Nothing
        '
        'lblKazeiUriageRate3
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblKazeiUriageRate3.Appearance = Appearance8
        Me.lblKazeiUriageRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate3.JustifyPaddingLeft = 30
        Me.lblKazeiUriageRate3.JustifyPaddingRight = 30
        Me.lblKazeiUriageRate3.Location = New System.Drawing.Point(430, 332)
        Me.lblKazeiUriageRate3.Name = "lblKazeiUriageRate3"
        Me.lblKazeiUriageRate3.Size = New System.Drawing.Size(142, 21)
        Me.lblKazeiUriageRate3.TabIndex = 759
        Me.lblKazeiUriageRate3.Text = "〔        %〕※端数"
        '
        'lblKazeiUriageRate4
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Top"
        Me.lblKazeiUriageRate4.Appearance = Appearance10
        Me.lblKazeiUriageRate4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriageRate4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageRate4.JustifyPaddingLeft = 30
        Me.lblKazeiUriageRate4.JustifyPaddingRight = 30
        Me.lblKazeiUriageRate4.Location = New System.Drawing.Point(430, 353)
        Me.lblKazeiUriageRate4.Name = "lblKazeiUriageRate4"
        Me.lblKazeiUriageRate4.Size = New System.Drawing.Size(142, 17)
        Me.lblKazeiUriageRate4.TabIndex = 861
        Me.lblKazeiUriageRate4.Text = "切捨て"
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine132.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine132.Location = New System.Drawing.Point(144, 330)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine132.TabIndex = 695
        Me.JalnorexLine132.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine131.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine131.Location = New System.Drawing.Point(144, 289)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine131.TabIndex = 694
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine130.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine130.Location = New System.Drawing.Point(144, 248)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine130.TabIndex = 693
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine129.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine129.Location = New System.Drawing.Point(144, 207)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine129.TabIndex = 692
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine128.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine128.Location = New System.Drawing.Point(144, 166)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine128.TabIndex = 691
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine127.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine127.Location = New System.Drawing.Point(144, 125)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine127.TabIndex = 690
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine126.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine126.Location = New System.Drawing.Point(144, 84)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine126.TabIndex = 689
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine125.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine125.Location = New System.Drawing.Point(1, 330)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine125.TabIndex = 688
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine124.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine124.Location = New System.Drawing.Point(1, 289)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine124.TabIndex = 687
        Me.JalnorexLine124.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine123.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine123.Location = New System.Drawing.Point(1, 248)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine123.TabIndex = 686
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine122.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine122.Location = New System.Drawing.Point(1, 207)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine122.TabIndex = 685
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine121.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine121.Location = New System.Drawing.Point(1, 166)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine121.TabIndex = 684
        Me.JalnorexLine121.TabStop = False
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine120.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine120.Location = New System.Drawing.Point(1, 125)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine120.TabIndex = 683
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Straight
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 944)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine30.TabIndex = 890
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Straight
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 903)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine29.TabIndex = 889
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Straight
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 862)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine28.TabIndex = 888
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Straight
        Me.JalnorexLine27.Location = New System.Drawing.Point(0, 821)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine27.TabIndex = 887
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Straight
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 780)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine24.TabIndex = 886
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Straight
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 739)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine23.TabIndex = 885
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Straight
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 698)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine22.TabIndex = 884
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Straight
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 657)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine21.TabIndex = 883
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Straight
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 616)
        Me.JalnorexLine20.Name = "JalnorexLine20"

    End Sub

#End Region

End Class
