Partial Public Class frmShzVR030Fuhyo22
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku1A)
		Me.pnlKingaku.Controls.Add(Me.lblYen1)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine49)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine141)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine140)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku26X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku13X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku7X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku4X)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku26C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku13C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10C)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku26B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10B)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku9A)
		Me.pnlKingaku.Controls.Add(Me.lblTotalX1)
		Me.pnlKingaku.Controls.Add(Me.lblTotalX2)
		Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC1)
		Me.pnlKingaku.Controls.Add(Me.lblZeiritsuC2)
		Me.pnlKingaku.Controls.Add(Me.lblZeiritsuB1)
		Me.pnlKingaku.Controls.Add(Me.lblZeiritsuA1)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku25A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku24A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku26A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku22A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku21A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku18A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku17A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku14A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku10A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku20A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku19A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku15A)
		Me.pnlKingaku.Controls.Add(Me.txtFhyo2_2Kingaku16A)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine31)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine32)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine33)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine119)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine126)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine133)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine56)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine120)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine127)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine134)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine59)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine121)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine128)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine135)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine122)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine129)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine136)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine64)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine123)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine130)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine137)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine74)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine124)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine131)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine138)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine125)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine132)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine139)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine70)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine72)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine71)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine73)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine75)
		Me.pnlKingaku.Controls.Add(Me.JalnorexLine76)
		Me.pnlKingaku.Location = New System.Drawing.Point(368, 1)
		Me.pnlKingaku.Name = "pnlKingaku"
		Me.pnlKingaku.Size = New System.Drawing.Size(575, 1110)
		Me.pnlKingaku.TabIndex = 2
		Me.txtFhyo2_2Kingaku23A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku23A.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku23A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku23A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku23A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo2_2Kingaku23A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku23A.Location = New System.Drawing.Point(3, 953)
		Me.txtFhyo2_2Kingaku23A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo2_2Kingaku23A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo2_2Kingaku23A.Name = "txtFhyo2_2Kingaku23A"
		Me.txtFhyo2_2Kingaku23A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtFhyo2_2Kingaku23A.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo2_2Kingaku23A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku23A.TabIndex = 57
		Me.txtFhyo2_2Kingaku23A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo2_2Kingaku23A.Value = Nothing
		Me.txtFhyo2_2Kingaku23X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo2_2Kingaku23X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku23X.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku23X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo2_2Kingaku23X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo2_2Kingaku23X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku23X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo2_2Kingaku23X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo2_2Kingaku23X.Location = New System.Drawing.Point(432, 953)
		Me.txtFhyo2_2Kingaku23X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo2_2Kingaku23X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo2_2Kingaku23X.Name = "txtFhyo2_2Kingaku23X"
		Me.txtFhyo2_2Kingaku23X.ReadOnly = True
		Me.txtFhyo2_2Kingaku23X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtFhyo2_2Kingaku23X.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo2_2Kingaku23X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku23X.TabIndex = 60
		Me.txtFhyo2_2Kingaku23X.TabStop = False
		Me.txtFhyo2_2Kingaku23X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo2_2Kingaku23X.Value = Nothing
		Me.txtFhyo2_2Kingaku23C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku23C.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku23C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku23C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku23C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo2_2Kingaku23C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku23C.Location = New System.Drawing.Point(289, 953)
		Me.txtFhyo2_2Kingaku23C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo2_2Kingaku23C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo2_2Kingaku23C.Name = "txtFhyo2_2Kingaku23C"
		Me.txtFhyo2_2Kingaku23C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtFhyo2_2Kingaku23C.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo2_2Kingaku23C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku23C.TabIndex = 59
		Me.txtFhyo2_2Kingaku23C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo2_2Kingaku23C.Value = Nothing
		Me.txtFhyo2_2Kingaku23B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku23B.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku23B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku23B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku23B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo2_2Kingaku23B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku23B.Location = New System.Drawing.Point(146, 953)
		Me.txtFhyo2_2Kingaku23B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo2_2Kingaku23B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo2_2Kingaku23B.Name = "txtFhyo2_2Kingaku23B"
		Me.txtFhyo2_2Kingaku23B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtFhyo2_2Kingaku23B.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo2_2Kingaku23B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku23B.TabIndex = 58
		Me.txtFhyo2_2Kingaku23B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo2_2Kingaku23B.Value = Nothing
		Me.JalnorexLine77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine77.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine77.Location = New System.Drawing.Point(0, 985)
		Me.JalnorexLine77.Name = "JalnorexLine77"
		Me.JalnorexLine77.Size = New System.Drawing.Size(574, 1)
		Me.JalnorexLine77.TabIndex = 911
		Me.JalnorexLine77.TabStop = False
		Me.txtFhyo2_2Kingaku9C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
		Me.txtFhyo2_2Kingaku9C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku9C.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku9C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo2_2Kingaku9C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku9C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo2_2Kingaku9C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo2_2Kingaku9C.Location = New System.Drawing.Point(289, 379)
		Me.txtFhyo2_2Kingaku9C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo2_2Kingaku9C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo2_2Kingaku9C.Name = "txtFhyo2_2Kingaku9C"
		Me.txtFhyo2_2Kingaku9C.ReadOnly = True
		Me.txtFhyo2_2Kingaku9C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtFhyo2_2Kingaku9C.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo2_2Kingaku9C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku9C.TabIndex = 9
		Me.txtFhyo2_2Kingaku9C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo2_2Kingaku9C.Value = Nothing
		Me.txtFhyo2_2Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
		Me.txtFhyo2_2Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo2_2Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo2_2Kingaku1C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo2_2Kingaku1C.Location = New System.Drawing.Point(289, 57)
		Me.txtFhyo2_2Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo2_2Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo2_2Kingaku1C.Name = "txtFhyo2_2Kingaku1C"
		Me.txtFhyo2_2Kingaku1C.ReadOnly = True
		Me.txtFhyo2_2Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtFhyo2_2Kingaku1C.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo2_2Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku1C.TabIndex = 2
		Me.txtFhyo2_2Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo2_2Kingaku1C.Value = Nothing
		Me.txtFhyo2_2Kingaku9B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku9B.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku9B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku9B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku9B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo2_2Kingaku9B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku9B.Location = New System.Drawing.Point(146, 379)
		Me.txtFhyo2_2Kingaku9B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo2_2Kingaku9B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo2_2Kingaku9B.Name = "txtFhyo2_2Kingaku9B"
		Me.txtFhyo2_2Kingaku9B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtFhyo2_2Kingaku9B.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo2_2Kingaku9B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku9B.TabIndex = 8
		Me.txtFhyo2_2Kingaku9B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo2_2Kingaku9B.Value = Nothing
		Me.txtKazeiUriageRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKazeiUriageRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKazeiUriageRate.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtKazeiUriageRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKazeiUriageRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00", "", "", "-", "", "0.00", "")
		Me.txtKazeiUriageRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKazeiUriageRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKazeiUriageRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.00", "", "", "-", "", "0.00", "")
		Me.txtKazeiUriageRate.Location = New System.Drawing.Point(452, 335)
		Me.txtKazeiUriageRate.MaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
		Me.txtKazeiUriageRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKazeiUriageRate.Name = "txtKazeiUriageRate"
		Me.txtKazeiUriageRate.ReadOnly = True
		Me.txtKazeiUriageRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtKazeiUriageRate.Size = New System.Drawing.Size(50, 20)
		Me.txtKazeiUriageRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtKazeiUriageRate.TabIndex = 6
		Me.txtKazeiUriageRate.TabStop = False
		Me.txtKazeiUriageRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtKazeiUriageRate.Value = Nothing
		Me.txtFhyo2_2Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo2_2Kingaku1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
		Me.txtFhyo2_2Kingaku1B.Location = New System.Drawing.Point(146, 57)
		Me.txtFhyo2_2Kingaku1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo2_2Kingaku1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo2_2Kingaku1B.Name = "txtFhyo2_2Kingaku1B"
		Me.txtFhyo2_2Kingaku1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtFhyo2_2Kingaku1B.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo2_2Kingaku1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku1B.TabIndex = 1
		Me.txtFhyo2_2Kingaku1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo2_2Kingaku1B.Value = Nothing
		Me.txtFhyo2_2Kingaku12X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo2_2Kingaku12X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku12X.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku12X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo2_2Kingaku12X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo2_2Kingaku12X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku12X.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtFhyo2_2Kingaku12X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
		Me.txtFhyo2_2Kingaku12X.Location = New System.Drawing.Point(432, 502)
		Me.txtFhyo2_2Kingaku12X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
		Me.txtFhyo2_2Kingaku12X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
		Me.txtFhyo2_2Kingaku12X.Name = "txtFhyo2_2Kingaku12X"
		Me.txtFhyo2_2Kingaku12X.ReadOnly = True
		Me.txtFhyo2_2Kingaku12X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtFhyo2_2Kingaku12X.Size = New System.Drawing.Size(138, 24)
		Me.txtFhyo2_2Kingaku12X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtFhyo2_2Kingaku12X.TabIndex = 18
		Me.txtFhyo2_2Kingaku12X.TabStop = False
		Me.txtFhyo2_2Kingaku12X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtFhyo2_2Kingaku12X.Value = Nothing
		Me.txtFhyo2_2Kingaku11X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtFhyo2_2Kingaku11X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtFhyo2_2Kingaku11X.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndState
		Me.txtFhyo2_2Kingaku11X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
	End Sub

End Class
