Option Strict Off
Option Explicit On

Partial Public Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku36x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku36x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku36x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku36x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku35C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku35B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku35A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku35NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku35No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku35x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku35x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku35x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku35x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku35x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku33C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku33B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku33A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku33NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku33No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku33x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku33x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku33x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku33x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku33x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku30C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku30B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku30A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku30NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku30No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku30x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku30x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku30x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku30x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku30x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku26C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku26B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku26A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku26NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku26No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku26x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku26x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku26x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku26x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku26x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine114)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine113)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine112)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine111)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine110)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku22NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2Yen1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2Yen2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2Yen3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku34NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku32NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku31NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku29NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku28NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku27NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku25NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku24NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku23NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku34B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku34A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku34No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku34x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku34x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku34x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku34x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku34x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku34C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku32B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku32A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku32No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku32x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku32x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku32x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku32x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku32x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine96)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku32C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku31B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku31A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku31No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku31x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku31x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku31x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku31x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku31x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine95)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku31C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku29B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku29A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku29No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku29x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku29x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku29x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku29x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku29x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine94)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku29C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku28B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku28A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku28No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku28x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku28x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku28x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku28x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku28x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine93)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku28C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku27B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku27A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku27No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku27x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku27x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku27x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku27x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku27x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine88)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku27C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku25B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku25A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku25No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku25x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku25x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku25x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku25x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku25x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine87)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku25C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku24B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku24A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku24No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku24x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku24x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku24x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku24x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku24x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine86)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku24C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine85)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku23B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku23A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku23C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku23No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku23x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku23x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku23x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku23x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku23x1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine84)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku22B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku22A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku22C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku22No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine80)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine81)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine82)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku22x2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2ZeiritsuC2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2ZeiritsuC1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2ZeiritsuB2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2ZeiritsuB1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2ZeiritsuA2)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2ZeiritsuA1)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblSub3x3x2x2KeisanshikiKubun)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine77)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine89)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine90)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine91)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine92)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku22x4)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku22x5)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku22x3)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku22x1)
        Me.pnlSub3x3x2x2.Location = New System.Drawing.Point(1, 1636)
        Me.pnlSub3x3x2x2.Name = "pnlSub3x3x2x2"
        Me.pnlSub3x3x2x2.Size = New System.Drawing.Size(823, 659)
        Me.pnlSub3x3x2x2.TabIndex = 8
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine83.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 615)
        Me.JalnorexLine83.TabIndex = 694
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine78.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine78.Location = New System.Drawing.Point(336, 42)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(1, 615)
        Me.JalnorexLine78.TabIndex = 687
        Me.JalnorexLine78.TabStop = False
        '
        'txtFhyo5_3Kingaku36C
        '
        Me.txtFhyo5_3Kingaku36C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku36C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku36C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_3Kingaku36C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku36C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku36C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku36C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku36C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku36C.Location = New System.Drawing.Point(675, 625)
        Me.txtFhyo5_3Kingaku36C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku36C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku36C.Name = "txtFhyo5_3Kingaku36C"
        Me.txtFhyo5_3Kingaku36C.ReadOnly = True
        Me.txtFhyo5_3Kingaku36C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku36C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku36C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku36C.TabIndex = 158
        Me.txtFhyo5_3Kingaku36C.TabStop = False
        Me.txtFhyo5_3Kingaku36C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku36C.Value = Nothing
        '
        'txtFhyo5_3Kingaku36B
        '
        Me.txtFhyo5_3Kingaku36B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku36B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku36B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_3Kingaku36B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku36B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku36B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku36B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku36B.Location = New System.Drawing.Point(520, 625)
        Me.txtFhyo5_3Kingaku36B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku36B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku36B.Name = "txtFhyo5_3Kingaku36B"
        Me.txtFhyo5_3Kingaku36B.ReadOnly = True
        Me.txtFhyo5_3Kingaku36B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku36B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku36B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku36B.TabIndex = 157
        Me.txtFhyo5_3Kingaku36B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku36B.Value = Nothing
        '
        'txtFhyo5_3Kingaku36A
        '
        Me.txtFhyo5_3Kingaku36A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku36A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku36A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_3Kingaku36A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku36A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku36A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku36A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku36A.Location = New System.Drawing.Point(365, 625)
        Me.txtFhyo5_3Kingaku36A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku36A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku36A.Name = "txtFhyo5_3Kingaku36A"
        Me.txtFhyo5_3Kingaku36A.ReadOnly = True
        Me.txtFhyo5_3Kingaku36A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku36A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku36A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku36A.TabIndex = 156
        Me.txtFhyo5_3Kingaku36A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku36A.Value = Nothing
        '
        'lblFhyo5_3Kingaku36NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku36NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku36NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku36NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku36NoMaruKigo.Location = New System.Drawing.Point(339, 627)
        Me.lblFhyo5_3Kingaku36NoMaruKigo.Name = "lblFhyo5_3Kingaku36NoMaruKigo"
        Me.lblFhyo5_3Kingaku36NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku36NoMaruKigo.TabIndex = 1853
        Me.lblFhyo5_3Kingaku36NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku36NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku36No
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku36No.Appearance = Appearance8
        Me.lblFhyo5_3Kingaku36No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku36No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku36No.Location = New System.Drawing.Point(338, 617)
        Me.lblFhyo5_3Kingaku36No.Name = "lblFhyo5_3Kingaku36No"
        Me.lblFhyo5_3Kingaku36No.Size = New System.Drawing.Size(18, 38)
        Me.lblFhyo5_3Kingaku36No.TabIndex = 1852
        Me.lblFhyo5_3Kingaku36No.Text = "36"
        '
        'lblFhyo5_3Kingaku36x5
        '
        Me.lblFhyo5_3Kingaku36x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku36x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku36x5.JustifyFull = True
        Me.lblFhyo5_3Kingaku36x5.Location = New System.Drawing.Point(186, 640)
        Me.lblFhyo5_3Kingaku36x5.Name = "lblFhyo5_3Kingaku36x5"
        Me.lblFhyo5_3Kingaku36x5.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku36x5.TabIndex = 1851
        Me.lblFhyo5_3Kingaku36x5.Text = "　⑬　"
        '
        'lblFhyo5_3Kingaku36x4
        '
        Me.lblFhyo5_3Kingaku36x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku36x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Underline)
        Me.lblFhyo5_3Kingaku36x4.Location = New System.Drawing.Point(188, 623)
        Me.lblFhyo5_3Kingaku36x4.Name = "lblFhyo5_3Kingaku36x4"
        Me.lblFhyo5_3Kingaku36x4.Size = New System.Drawing.Size(146, 14)
        Me.lblFhyo5_3Kingaku36x4.TabIndex = 1850
        Me.lblFhyo5_3Kingaku36x4.Text = "⑱×50%＋(⑬－⑱)×40%"
        '
        'lblFhyo5_3Kingaku36x3
        '
        Me.lblFhyo5_3Kingaku36x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku36x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku36x3.Location = New System.Drawing.Point(161, 634)
        Me.lblFhyo5_3Kingaku36x3.Name = "lblFhyo5_3Kingaku36x3"
        Me.lblFhyo5_3Kingaku36x3.Size = New System.Drawing.Size(32, 18)
        Me.lblFhyo5_3Kingaku36x3.TabIndex = 1849
        Me.lblFhyo5_3Kingaku36x3.Text = "④×"
        '
        'lblFhyo5_3Kingaku36x2
        '
        Me.lblFhyo5_3Kingaku36x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku36x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku36x2.Location = New System.Drawing.Point(15, 639)
        Me.lblFhyo5_3Kingaku36x2.Name = "lblFhyo5_3Kingaku36x2"
        Me.lblFhyo5_3Kingaku36x2.Size = New System.Drawing.Size(128, 18)
        Me.lblFhyo5_3Kingaku36x2.TabIndex = 1848
        Me.lblFhyo5_3Kingaku36x2.Text = "(⑪C+⑫C)/⑥C ≧75%"
        '
        'lblFhyo5_3Kingaku36x1
        '
        Me.lblFhyo5_3Kingaku36x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku36x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblFhyo5_3Kingaku36x1.Location = New System.Drawing.Point(2, 623)
        Me.lblFhyo5_3Kingaku36x1.Name = "lblFhyo5_3Kingaku36x1"
        Me.lblFhyo5_3Kingaku36x1.Size = New System.Drawing.Size(154, 18)
        Me.lblFhyo5_3Kingaku36x1.TabIndex = 1847
        Me.lblFhyo5_3Kingaku36x1.Text = "第五種事業及び第六種事業"
        '
        'txtFhyo5_3Kingaku35C
        '
        Me.txtFhyo5_3Kingaku35C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku35C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku35C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_3Kingaku35C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku35C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku35C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku35C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku35C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku35C.Location = New System.Drawing.Point(675, 584)
        Me.txtFhyo5_3Kingaku35C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku35C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku35C.Name = "txtFhyo5_3Kingaku35C"
        Me.txtFhyo5_3Kingaku35C.ReadOnly = True
        Me.txtFhyo5_3Kingaku35C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku35C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku35C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku35C.TabIndex = 154
        Me.txtFhyo5_3Kingaku35C.TabStop = False
        Me.txtFhyo5_3Kingaku35C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku35C.Value = Nothing
        '
        'txtFhyo5_3Kingaku35B
        '
        Me.txtFhyo5_3Kingaku35B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku35B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku35B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_3Kingaku35B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku35B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku35B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku35B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku35B.Location = New System.Drawing.Point(520, 584)
        Me.txtFhyo5_3Kingaku35B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku35B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku35B.Name = "txtFhyo5_3Kingaku35B"
        Me.txtFhyo5_3Kingaku35B.ReadOnly = True
        Me.txtFhyo5_3Kingaku35B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku35B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku35B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku35B.TabIndex = 153
        Me.txtFhyo5_3Kingaku35B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku35B.Value = Nothing
        '
        'txtFhyo5_3Kingaku35A
        '
        Me.txtFhyo5_3Kingaku35A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku35A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku35A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo5_3Kingaku35A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku35A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku35A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku35A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku35A.Location = New System.Drawing.Point(365, 584)
        Me.txtFhyo5_3Kingaku35A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku35A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku35A.Name = "txtFhyo5_3Kingaku35A"
        Me.txtFhyo5_3Kingaku35A.ReadOnly = True
        Me.txtFhyo5_3Kingaku35A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo5_3Kingaku35A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku35A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku35A.TabIndex = 152
        Me.txtFhyo5_3Kingaku35A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku35A.Value = Nothing
    End Sub

End Class
