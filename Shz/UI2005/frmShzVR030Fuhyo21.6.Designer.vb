Partial Public Class frmShzVR030Fuhyo21
    Inherits frmShz8PerTreePageBase

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.pnlKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku23X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku23F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku23E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku23D)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine56)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku26X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku24X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku22X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku21X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku18X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku17X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku12E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku11E)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine69)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine68)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuX2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuD2)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku1F)
        Me.pnlKingaku.Controls.Add(Me.lblYen4)
        Me.pnlKingaku.Controls.Add(Me.lblYen3)
        Me.pnlKingaku.Controls.Add(Me.lblYen2)
        Me.pnlKingaku.Controls.Add(Me.txtKazeiUriageRate)
        Me.pnlKingaku.Controls.Add(Me.lblKazeiUriageRate3)
        Me.pnlKingaku.Controls.Add(Me.lblKazeiUriageRate4)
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
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKingaku.Controls.Add(Me.lblYen1)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku26F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku24F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku22F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku21F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku20F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku19F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku18F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku17F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku16F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku15F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku9F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku7F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku6F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku5F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku4F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku3F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku2F)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku26E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku24E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku22E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku21E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku20E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku19E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku18E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku17E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku16E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku15E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10E)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku26D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku25D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku24D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku22D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku21D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku20D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku19D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku18D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku17D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku16D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku15D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku14D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku13D)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku10D)
        Me.pnlKingaku.Controls.Add(Me.lblTotalF1)
        Me.pnlKingaku.Controls.Add(Me.lblTotalF2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuE1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuE2)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuD1)
        Me.pnlKingaku.Controls.Add(Me.lblZeiritsuX1)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku20X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku19X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku15X)
        Me.pnlKingaku.Controls.Add(Me.txtFhyo2_1Kingaku16X)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine33)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine126)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine133)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine121)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine128)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine136)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine120)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine127)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine134)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine135)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine123)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine122)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine129)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine137)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine130)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine124)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine125)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine132)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine131)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine138)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine139)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine72)
        Me.pnlKingaku.Controls.Add(Me.JalnorexLine73)
        Me.pnlKingaku.Location = New System.Drawing.Point(368, 1)
        Me.pnlKingaku.Name = "pnlKingaku"
        Me.pnlKingaku.Size = New System.Drawing.Size(575, 1110)
        Me.pnlKingaku.TabIndex = 2
        '
        'txtFhyo2_1Kingaku23X
        '
        Me.txtFhyo2_1Kingaku23X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku23X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku23X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku23X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku23X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku23X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku23X.Location = New System.Drawing.Point(3, 953)
        Me.txtFhyo2_1Kingaku23X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku23X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku23X.Name = "txtFhyo2_1Kingaku23X"
        Me.txtFhyo2_1Kingaku23X.ReadOnly = True
        Me.txtFhyo2_1Kingaku23X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku23X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku23X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23X.TabIndex = 65
        Me.txtFhyo2_1Kingaku23X.TabStop = False
        Me.txtFhyo2_1Kingaku23X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku23X.Value = Nothing
        '
        'txtFhyo2_1Kingaku23F
        '
        Me.txtFhyo2_1Kingaku23F.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku23F.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku23F.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku23F.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku23F.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku23F.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku23F.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku23F.Location = New System.Drawing.Point(432, 953)
        Me.txtFhyo2_1Kingaku23F.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku23F.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku23F.Name = "txtFhyo2_1Kingaku23F"
        Me.txtFhyo2_1Kingaku23F.ReadOnly = True
        Me.txtFhyo2_1Kingaku23F.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku23F.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku23F.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23F.TabIndex = 68
        Me.txtFhyo2_1Kingaku23F.TabStop = False
        Me.txtFhyo2_1Kingaku23F.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku23F.Value = Nothing
        '
        'txtFhyo2_1Kingaku23E
        '
        Me.txtFhyo2_1Kingaku23E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku23E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku23E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku23E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku23E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku23E.Location = New System.Drawing.Point(289, 953)
        Me.txtFhyo2_1Kingaku23E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku23E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku23E.Name = "txtFhyo2_1Kingaku23E"
        Me.txtFhyo2_1Kingaku23E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku23E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku23E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23E.TabIndex = 67
        Me.txtFhyo2_1Kingaku23E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku23E.Value = Nothing
        '
        'txtFhyo2_1Kingaku23D
        '
        Me.txtFhyo2_1Kingaku23D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku23D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku23D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku23D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku23D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo2_1Kingaku23D.Location = New System.Drawing.Point(146, 953)
        Me.txtFhyo2_1Kingaku23D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku23D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku23D.Name = "txtFhyo2_1Kingaku23D"
        Me.txtFhyo2_1Kingaku23D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku23D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku23D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku23D.TabIndex = 66
        Me.txtFhyo2_1Kingaku23D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku23D.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.up
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 985)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(574, 1)
        Me.JalnorexLine56.TabIndex = 903
        Me.JalnorexLine56.TabStop = False
        '
        'txtFhyo2_1Kingaku9E
        '
        Me.txtFhyo2_1Kingaku9E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku9E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku9E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku9E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku9E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9E.Location = New System.Drawing.Point(289, 379)
        Me.txtFhyo2_1Kingaku9E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku9E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku9E.Name = "txtFhyo2_1Kingaku9E"
        Me.txtFhyo2_1Kingaku9E.ReadOnly = True
        Me.txtFhyo2_1Kingaku9E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku9E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku9E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9E.TabIndex = 13
        Me.txtFhyo2_1Kingaku9E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku9E.Value = Nothing
        '
        'txtFhyo2_1Kingaku9D
        '
        Me.txtFhyo2_1Kingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku9D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku9D.Location = New System.Drawing.Point(146, 379)
        Me.txtFhyo2_1Kingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku9D.Name = "txtFhyo2_1Kingaku9D"
        Me.txtFhyo2_1Kingaku9D.ReadOnly = True
        Me.txtFhyo2_1Kingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku9D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku9D.TabIndex = 12
        Me.txtFhyo2_1Kingaku9D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku9D.Value = Nothing
        '
        'txtFhyo2_1Kingaku1E
        '
        Me.txtFhyo2_1Kingaku1E.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku1E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku1E.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku1E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1E.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku1E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1E.Location = New System.Drawing.Point(289, 57)
        Me.txtFhyo2_1Kingaku1E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku1E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku1E.Name = "txtFhyo2_1Kingaku1E"
        Me.txtFhyo2_1Kingaku1E.ReadOnly = True
        Me.txtFhyo2_1Kingaku1E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku1E.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku1E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1E.TabIndex = 2
        Me.txtFhyo2_1Kingaku1E.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku1E.Value = Nothing
        '
        'txtFhyo2_1Kingaku1D
        '
        Me.txtFhyo2_1Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2_1Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku1D.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku1D.Location = New System.Drawing.Point(146, 57)
        Me.txtFhyo2_1Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku1D.Name = "txtFhyo2_1Kingaku1D"
        Me.txtFhyo2_1Kingaku1D.ReadOnly = True
        Me.txtFhyo2_1Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku1D.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku1D.TabIndex = 1
        Me.txtFhyo2_1Kingaku1D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku1D.Value = Nothing
        '
        'txtFhyo2_1Kingaku12X
        '
        Me.txtFhyo2_1Kingaku12X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku12X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku12X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku12X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku12X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12X.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2_1Kingaku12X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2_1Kingaku12X.Location = New System.Drawing.Point(3, 502)
        Me.txtFhyo2_1Kingaku12X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2_1Kingaku12X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2_1Kingaku12X.Name = "txtFhyo2_1Kingaku12X"
        Me.txtFhyo2_1Kingaku12X.ReadOnly = True
        Me.txtFhyo2_1Kingaku12X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo2_1Kingaku12X.Size = New System.Drawing.Size(138, 24)
        Me.txtFhyo2_1Kingaku12X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2_1Kingaku12X.TabIndex = 22
        Me.txtFhyo2_1Kingaku12X.TabStop = False
        Me.txtFhyo2_1Kingaku12X.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo2_1Kingaku12X.Value = Nothing
        '
        'txtFhyo2_1Kingaku11X
        '
        Me.txtFhyo2_1Kingaku11X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo2_1Kingaku11X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2_1Kingaku11X.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo2_1Kingaku11X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
