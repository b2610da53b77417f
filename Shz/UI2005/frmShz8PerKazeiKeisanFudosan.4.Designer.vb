Partial Public Class frmShz8PerKazeiKeisanFudosan
    Inherits Shz.UI2005.frmShz8PerTreePageBase

   'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
   'Windows フォーム デザイナーを使用して変更できます。  
   'コード エディターを使って変更しないでください。
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart4()

       Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
       Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
       Me.txtFudosanKazei2C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
       Me.txtFudosanKazei2C.Size = New System.Drawing.Size(138, 24)
       Me.txtFudosanKazei2C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei2C.TabIndex = 24
       Me.txtFudosanKazei2C.TabStop = False
       Me.txtFudosanKazei2C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
       Me.txtFudosanKazei2C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
       Me.txtFudosanKazei2C.Value = Nothing
       Me.txtFudosanKazei2B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
       Me.txtFudosanKazei2B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
       Me.txtFudosanKazei2B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
       Me.txtFudosanKazei2B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei2B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.txtFudosanKazei2B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
       Me.txtFudosanKazei2B.Location = New System.Drawing.Point(319, 114)
       Me.txtFudosanKazei2B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
       Me.txtFudosanKazei2B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
       Me.txtFudosanKazei2B.Name = "txtFudosanKazei2B"
       Me.txtFudosanKazei2B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
       Me.txtFudosanKazei2B.Size = New System.Drawing.Size(138, 24)
       Me.txtFudosanKazei2B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei2B.TabIndex = 23
       Me.txtFudosanKazei2B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
       Me.txtFudosanKazei2B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
       Me.txtFudosanKazei2B.Value = Nothing
       Me.txtFudosanKazeiName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazeiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.txtFudosanKazeiName3.HighlightText = True
       Me.txtFudosanKazeiName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
       Me.txtFudosanKazeiName3.Location = New System.Drawing.Point(30, 155)
       Me.txtFudosanKazeiName3.MaxLength = 16
       Me.txtFudosanKazeiName3.Name = "txtFudosanKazeiName3"
       Me.txtFudosanKazeiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
       Me.txtFudosanKazeiName3.Size = New System.Drawing.Size(119, 24)
       Me.txtFudosanKazeiName3.TabIndex = 27
       Me.txtFudosanKazeiName3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
       Me.txtFudosanKazeiName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
       Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal2Line
       Me.JalnorexLine19.LineWidth = 2
       Me.JalnorexLine19.Location = New System.Drawing.Point(2, 228)
       Me.JalnorexLine19.Name = "JalnorexLine19"
       Me.JalnorexLine19.Size = New System.Drawing.Size(888, 2)
       Me.JalnorexLine19.TabIndex = 1200
       Me.JalnorexLine19.TabStop = False
       Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                   Or System.Windows.Forms.AnchorStyles.Left) _
                   Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
       Me.pnlMain.AutoScroll = True
       Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
       Me.pnlMain.Controls.Add(Me.lblHeaderD3)
       Me.pnlMain.Controls.Add(Me.lblHeaderC2)
       Me.pnlMain.Controls.Add(Me.lblHeaderA2)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazeiName12)
       Me.pnlMain.Controls.Add(Me.JalnorexLine11)
       Me.pnlMain.Controls.Add(Me.JalnorexLine15)
       Me.pnlMain.Controls.Add(Me.JalnorexLine14)
       Me.pnlMain.Controls.Add(Me.JalnorexLine13)
       Me.pnlMain.Controls.Add(Me.JalnorexLine10)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei8B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei6B)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei7No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei6No)
       Me.pnlMain.Controls.Add(Me.JalnorexLine26)
       Me.pnlMain.Controls.Add(Me.lblHitsuyoKeihi)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei14E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei14D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei14B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei14A)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei14C)
       Me.pnlMain.Controls.Add(Me.JalnorexLine27)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei13E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei13D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei13C)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei13B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei13A)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei12B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei12C)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei12E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei12D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei12A)
       Me.pnlMain.Controls.Add(Me.JalnorexLine24)
       Me.pnlMain.Controls.Add(Me.JalnorexLine25)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei11E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei11D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei11C)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei11B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei11A)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei10B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei10C)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei10E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei10D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei10A)
       Me.pnlMain.Controls.Add(Me.JalnorexLine21)
       Me.pnlMain.Controls.Add(Me.JalnorexLine22)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei9B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei9A)
       Me.pnlMain.Controls.Add(Me.JalnorexLine23)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei7C)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei7E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei7D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei8A)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei7A)
       Me.pnlMain.Controls.Add(Me.JalnorexLine20)
       Me.pnlMain.Controls.Add(Me.JalnorexLine18)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei5B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei5C)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei5E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei5D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei6A)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei5A)
       Me.pnlMain.Controls.Add(Me.JalnorexLine17)
       Me.pnlMain.Controls.Add(Me.JalnorexLine19)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazeiName3)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei2B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei2C)
       Me.pnlMain.Controls.Add(Me.JalnorexLine84)
       Me.pnlMain.Controls.Add(Me.JalnorexLine83)
       Me.pnlMain.Controls.Add(Me.JalnorexLine37)
       Me.pnlMain.Controls.Add(Me.JalnorexLine34)
       Me.pnlMain.Controls.Add(Me.JalnorexLine36)
       Me.pnlMain.Controls.Add(Me.JalnorexLine33)
       Me.pnlMain.Controls.Add(Me.JalnorexLine30)
       Me.pnlMain.Controls.Add(Me.JalnorexLine35)
       Me.pnlMain.Controls.Add(Me.JalnorexLine32)
       Me.pnlMain.Controls.Add(Me.JalnorexLine29)
       Me.pnlMain.Controls.Add(Me.JalnorexLine28)
       Me.pnlMain.Controls.Add(Me.JalnorexLine82)
       Me.pnlMain.Controls.Add(Me.JalnorexLine31)
       Me.pnlMain.Controls.Add(Me.JalnorexLine81)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei15A)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei15)
       Me.pnlMain.Controls.Add(Me.JalnorexLine80)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei15No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei14No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei13No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei12No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei11No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei10No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei9No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei8No)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei4E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei4D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei4C)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei4B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei4A)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei2E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei3E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei2D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei3D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei3C)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei3B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei3A)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei1E)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei1D)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei1C)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei1B)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei1A)
       Me.pnlMain.Controls.Add(Me.txtFudosanKazei2A)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei5No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei4No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei3No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei2No)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei4)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei14)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei13)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei11)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei10)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei9)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei8)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei7)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei6)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei5)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei1)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei2x2)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei2x1)
       Me.pnlMain.Controls.Add(Me.JalnorexLine4)
       Me.pnlMain.Controls.Add(Me.JalnorexLine3)
       Me.pnlMain.Controls.Add(Me.JalnorexLine2)
       Me.pnlMain.Controls.Add(Me.lblHeaderE1)
       Me.pnlMain.Controls.Add(Me.lblHeaderE3)
       Me.pnlMain.Controls.Add(Me.lblHeaderE2)
       Me.pnlMain.Controls.Add(Me.lblHeaderD2)
       Me.pnlMain.Controls.Add(Me.lblHeaderD1)
       Me.pnlMain.Controls.Add(Me.lblHeaderC1)
       Me.pnlMain.Controls.Add(Me.lblHeaderB4)
       Me.pnlMain.Controls.Add(Me.lblHeaderB3)
       Me.pnlMain.Controls.Add(Me.lblHeaderB2)
       Me.pnlMain.Controls.Add(Me.lblHeaderB1)
       Me.pnlMain.Controls.Add(Me.lblHeaderA1)
       Me.pnlMain.Controls.Add(Me.lblHeaderKamoku)
       Me.pnlMain.Controls.Add(Me.lblYen5)
       Me.pnlMain.Controls.Add(Me.lblYen4)
       Me.pnlMain.Controls.Add(Me.lblYen3)
       Me.pnlMain.Controls.Add(Me.lblYen2)
       Me.pnlMain.Controls.Add(Me.JalnorexLine1)
       Me.pnlMain.Controls.Add(Me.lblYen1)
       Me.pnlMain.Controls.Add(Me.JalnorexLine16)
       Me.pnlMain.Controls.Add(Me.JalnorexLine12)
       Me.pnlMain.Controls.Add(Me.lblShunyuKingaku)
       Me.pnlMain.Controls.Add(Me.lblFudosanKazei1No)
       Me.pnlMain.Controls.Add(Me.JalnorexLine8)
       Me.pnlMain.Controls.Add(Me.JalnorexLine7)
       Me.pnlMain.Controls.Add(Me.JalnorexLine6)
       Me.pnlMain.Controls.Add(Me.JalnorexLine5)
       Me.pnlMain.Controls.Add(Me.JalnorexLine9)
       Me.pnlMain.Controls.Add(Me.JalnorexLine38)
       Me.pnlMain.Location = New System.Drawing.Point(4, 64)
       Me.pnlMain.Name = "pnlMain"
       Me.pnlMain.Size = New System.Drawing.Size(842, 440)
       Me.pnlMain.TabIndex = 0
       Me.txtFudosanKazeiName12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazeiName12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.txtFudosanKazeiName12.HighlightText = True
       Me.txtFudosanKazeiName12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
       Me.txtFudosanKazeiName12.Location = New System.Drawing.Point(30, 526)
       Me.txtFudosanKazeiName12.MaxLength = 16
       Me.txtFudosanKazeiName12.Name = "txtFudosanKazeiName12"
       Me.txtFudosanKazeiName12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
       Me.txtFudosanKazeiName12.Size = New System.Drawing.Size(119, 24)
       Me.txtFudosanKazeiName12.TabIndex = 63
       Me.txtFudosanKazeiName12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
       Me.txtFudosanKazeiName12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
       Me.txtFudosanKazei8B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
       Me.txtFudosanKazei8B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
       Me.txtFudosanKazei8B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.txtFudosanKazei8B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei8B.Location = New System.Drawing.Point(319, 361)
       Me.txtFudosanKazei8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
       Me.txtFudosanKazei8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
       Me.txtFudosanKazei8B.Name = "txtFudosanKazei8B"
       Me.txtFudosanKazei8B.ReadOnly = True
       Me.txtFudosanKazei8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
       Me.txtFudosanKazei8B.Size = New System.Drawing.Size(138, 24)
       Me.txtFudosanKazei8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei8B.TabIndex = 50
       Me.txtFudosanKazei8B.TabStop = False
       Me.txtFudosanKazei8B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
       Me.txtFudosanKazei8B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
       Me.txtFudosanKazei8B.Value = Nothing
       Me.txtFudosanKazei6B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei6B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
       Me.txtFudosanKazei6B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
       Me.txtFudosanKazei6B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei6B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei6B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei6B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.txtFudosanKazei6B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei6B.Location = New System.Drawing.Point(319, 279)
       Me.txtFudosanKazei6B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
       Me.txtFudosanKazei6B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
       Me.txtFudosanKazei6B.Name = "txtFudosanKazei6B"
       Me.txtFudosanKazei6B.ReadOnly = True
       Me.txtFudosanKazei6B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
       Me.txtFudosanKazei6B.Size = New System.Drawing.Size(138, 24)
       Me.txtFudosanKazei6B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei6B.TabIndex = 44
       Me.txtFudosanKazei6B.TabStop = False
       Me.txtFudosanKazei6B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
       Me.txtFudosanKazei6B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
       Me.txtFudosanKazei6B.Value = Nothing
       Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
       Appearance11.TextHAlignAsString = "Center"
       Appearance11.TextVAlignAsString = "Middle"
       Me.lblFudosanKazei7No.Appearance = Appearance11
       Me.lblFudosanKazei7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
       Me.lblFudosanKazei7No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.lblFudosanKazei7No.Location = New System.Drawing.Point(153, 314)
       Me.lblFudosanKazei7No.Name = "lblFudosanKazei7No"
       Me.lblFudosanKazei7No.Size = New System.Drawing.Size(20, 36)
       Me.lblFudosanKazei7No.TabIndex = 1263
       Me.lblFudosanKazei7No.Text = "⑦"
       Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
       Appearance10.TextHAlignAsString = "Center"
       Appearance10.TextVAlignAsString = "Middle"
       Me.lblFudosanKazei6No.Appearance = Appearance10
       Me.lblFudosanKazei6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
       Me.lblFudosanKazei6No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.lblFudosanKazei6No.Location = New System.Drawing.Point(153, 273)
       Me.lblFudosanKazei6No.Name = "lblFudosanKazei6No"
       Me.lblFudosanKazei6No.Size = New System.Drawing.Size(20, 36)
       Me.lblFudosanKazei6No.TabIndex = 1263
       Me.lblFudosanKazei6No.Text = "⑥"
       Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical2Line
       Me.JalnorexLine26.Location = New System.Drawing.Point(27, 230)
       Me.JalnorexLine26.Name = "JalnorexLine26"
       Me.JalnorexLine26.Size = New System.Drawing.Size(1, 410)
       Me.JalnorexLine26.TabIndex = 1262
       Me.JalnorexLine26.TabStop = False
       Me.lblHitsuyoKeihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
       Me.lblHitsuyoKeihi.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.lblHitsuyoKeihi.ForeColor = System.Drawing.SystemColors.WindowText
       Me.lblHitsuyoKeihi.IsVertical = True
       Me.lblHitsuyoKeihi.Location = New System.Drawing.Point(7, 232)
       Me.lblHitsuyoKeihi.Name = "lblHitsuyoKeihi"
       Me.lblHitsuyoKeihi.Size = New System.Drawing.Size(17, 405)
       Me.lblHitsuyoKeihi.TabIndex = 1261
       Me.lblHitsuyoKeihi.TabStop = False
       Me.lblHitsuyoKeihi.Text = "必　　　　　要　　　　　経　　　　　費"
       Me.lblHitsuyoKeihi.TextAlign = System.Drawing.ContentAlignment.TopCenter
       Me.txtFudosanKazei14E.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei14E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
       Me.txtFudosanKazei14E.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
       Me.txtFudosanKazei14E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei14E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei14E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei14E.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.txtFudosanKazei14E.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei14E.Location = New System.Drawing.Point(748, 608)
       Me.txtFudosanKazei14E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
       Me.txtFudosanKazei14E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
       Me.txtFudosanKazei14E.Name = "txtFudosanKazei14E"
       Me.txtFudosanKazei14E.ReadOnly = True
       Me.txtFudosanKazei14E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
       Me.txtFudosanKazei14E.Size = New System.Drawing.Size(138, 24)
       Me.txtFudosanKazei14E.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei14E.TabIndex = 78
       Me.txtFudosanKazei14E.TabStop = False
       Me.txtFudosanKazei14E.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
       Me.txtFudosanKazei14E.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
       Me.txtFudosanKazei14E.Value = Nothing
       Me.txtFudosanKazei14D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei14D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
       Me.txtFudosanKazei14D.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
       Me.txtFudosanKazei14D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei14D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei14D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei14D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.txtFudosanKazei14D.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei14D.Location = New System.Drawing.Point(605, 608)
       Me.txtFudosanKazei14D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
       Me.txtFudosanKazei14D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
       Me.txtFudosanKazei14D.Name = "txtFudosanKazei14D"
       Me.txtFudosanKazei14D.ReadOnly = True
       Me.txtFudosanKazei14D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
       Me.txtFudosanKazei14D.Size = New System.Drawing.Size(138, 24)
       Me.txtFudosanKazei14D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei14D.TabIndex = 77
       Me.txtFudosanKazei14D.TabStop = False
       Me.txtFudosanKazei14D.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
       Me.txtFudosanKazei14D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
       Me.txtFudosanKazei14D.Value = Nothing
       Me.txtFudosanKazei14B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei14B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
       Me.txtFudosanKazei14B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
       Me.txtFudosanKazei14B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei14B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei14B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei14B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.txtFudosanKazei14B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei14B.Location = New System.Drawing.Point(319, 608)
       Me.txtFudosanKazei14B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
       Me.txtFudosanKazei14B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
       Me.txtFudosanKazei14B.Name = "txtFudosanKazei14B"
       Me.txtFudosanKazei14B.ReadOnly = True
       Me.txtFudosanKazei14B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
       Me.txtFudosanKazei14B.Size = New System.Drawing.Size(138, 24)
       Me.txtFudosanKazei14B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei14B.TabIndex = 75
       Me.txtFudosanKazei14B.TabStop = False
       Me.txtFudosanKazei14B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
       Me.txtFudosanKazei14B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
       Me.txtFudosanKazei14B.Value = Nothing
       Me.txtFudosanKazei14A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei14A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
       Me.txtFudosanKazei14A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
       Me.txtFudosanKazei14A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
       Me.txtFudosanKazei14A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei14A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
       Me.txtFudosanKazei14A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
       Me.txtFudosanKazei14A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
       Me.txtFudosanKazei14A.Location = New System.Drawing.Point(176, 608)
       Me.txtFudosanKazei14A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
       Me.txtFudosanKazei14A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
       Me.txtFudosanKazei14A.Name = "txtFudosanKazei14A"
       Me.txtFudosanKazei14A.ReadOnly = True
   End Sub

End Class
