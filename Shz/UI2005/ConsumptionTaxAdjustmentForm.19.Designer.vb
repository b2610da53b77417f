Partial Class frmShz10PerFuhyo52
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim Appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblInput2KbnB2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput2KbnB2.Name = "lblInput2KbnB2"
        Me.lblInput2KbnB2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnB2.TabIndex = 4
        Me.lblInput2KbnB2.Text = "Ｂ"
        Appearance272.TextHAlignAsString = "Center"
        Appearance272.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnB1.Appearance = Appearance272
        Me.lblInput2KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnB1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput2KbnB1.Name = "lblInput2KbnB1"
        Me.lblInput2KbnB1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnB1.TabIndex = 3
        Me.lblInput2KbnB1.Text = "税率４％適用分"
        Appearance273.TextHAlignAsString = "Center"
        Appearance273.TextVAlignAsString = "Middle"
        Me.lblInput2KbnA2.Appearance = Appearance273
        Me.lblInput2KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput2KbnA2.Name = "lblInput2KbnA2"
        Me.lblInput2KbnA2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnA2.TabIndex = 2
        Me.lblInput2KbnA2.Text = "Ａ"
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine18.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine18.TabIndex = 55
        Me.JalnorexLine18.TabStop = False
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine19.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine19.TabIndex = 54
        Me.JalnorexLine19.TabStop = False
        Appearance274.TextHAlignAsString = "Center"
        Appearance274.TextVAlignAsString = "Bottom"
        Me.lblInput2KbnA1.Appearance = Appearance274
        Me.lblInput2KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput2KbnA1.Name = "lblInput2KbnA1"
        Me.lblInput2KbnA1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput2KbnA1.TabIndex = 1
        Me.lblInput2KbnA1.Text = "税率３％適用分"
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine20.TabIndex = 53
        Me.JalnorexLine20.TabStop = False
        Appearance275.TextHAlignAsString = "Center"
        Appearance275.TextVAlignAsString = "Middle"
        Me.lblInput2Komoku.Appearance = Appearance275
        Me.lblInput2Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput2Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Komoku.JustifyFull = True
        Me.lblInput2Komoku.JustifyPaddingLeft = 20
        Me.lblInput2Komoku.JustifyPaddingRight = 20
        Me.lblInput2Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput2Komoku.Name = "lblInput2Komoku"
        Me.lblInput2Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput2Komoku.TabIndex = 0
        Me.lblInput2Komoku.Text = "項目"
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine21.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine21.TabIndex = 51
        Me.JalnorexLine21.TabStop = False
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine22.TabIndex = 9
        Me.JalnorexLine22.TabStop = False
        Me.JalnorexLine23.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(2, 80)
        Me.JalnorexLine23.TabIndex = 3
        Me.JalnorexLine23.TabStop = False
        Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 82)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine24.TabIndex = 17
        Me.JalnorexLine24.TabStop = False
        Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine25.TabIndex = 1
        Me.JalnorexLine25.TabStop = False
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.SolidLine
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(2, 84)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        Me.lblInput2Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput2Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput2Title.Location = New System.Drawing.Point(2, 417)
        Me.lblInput2Title.Name = "lblInput2Title"
        Me.lblInput2Title.Size = New System.Drawing.Size(696, 16)
        Me.lblInput2Title.TabIndex = 3
        Me.lblInput2Title.Text = "Ⅱ １種類の事業の専業者の場合の控除対象仕入税額"
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_2Kingaku1_1C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_2Kingaku1_1X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_2Kingaku1_1B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_2Kingaku1_1A)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_2Kingaku1_1x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_2Kingaku1_1x3)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_2Kingaku1_1x1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_2Kingaku1x2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine116)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_2Kingaku1A)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_2Kingaku1C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_2Kingaku1B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1A)
        Me.pnlInput1.Controls.Add(Me.txtFhyo4_2Kingaku1X)
        Me.pnlInput1.Controls.Add(Me.lblDescription2)
        Me.pnlInput1.Controls.Add(Me.lblDescription1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo4_2Kingaku1x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine108)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine107)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnXUnit1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnCUnit1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnBUnit1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnAUnit1)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku4C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku4B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku4A)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku3C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku2B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku2C)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku3B)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku3A)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku2A)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku4x1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku4x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku1x2)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku4X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku3X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku2X)
        Me.pnlInput1.Controls.Add(Me.txtFhyo5_2Kingaku1X)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku4No)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku3No)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku3x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku3x1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku2No)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku2x1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku1x1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku1No)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine11)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine10)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnX2)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnX1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnC2)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnC1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnB2)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnB1)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnA2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine9)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine8)
        Me.pnlInput1.Controls.Add(Me.lblInput1KbnA1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine7)
        Me.pnlInput1.Controls.Add(Me.lblInput1Komoku)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine5)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine6)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku2x2)
        Me.pnlInput1.Controls.Add(Me.lblFhyo5_2Kingaku4x3)
        Me.pnlInput1.Location = New System.Drawing.Point(0, 24)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(823, 371)
        Me.pnlInput1.TabIndex = 2
        Me.txtFhyo4_2Kingaku1_1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku1_1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1_1C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_2Kingaku1_1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1_1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_2Kingaku1_1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1_1C.Location = New System.Drawing.Point(503, 105)
        Me.txtFhyo4_2Kingaku1_1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1_1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1_1C.Name = "txtFhyo4_2Kingaku1_1C"
        Me.txtFhyo4_2Kingaku1_1C.ReadOnly = True
        Me.txtFhyo4_2Kingaku1_1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo4_2Kingaku1_1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1_1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1C.TabIndex = 2
        Me.txtFhyo4_2Kingaku1_1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku1_1C.Value = Nothing
        Me.txtFhyo4_2Kingaku1_1X.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1_1X.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1_1X.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_2Kingaku1_1X.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo4_2Kingaku1_1X.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1_1X.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1X.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_2Kingaku1_1X.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1_1X.Location = New System.Drawing.Point(664, 105)
        Me.txtFhyo4_2Kingaku1_1X.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1_1X.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1_1X.Name = "txtFhyo4_2Kingaku1_1X"
        Me.txtFhyo4_2Kingaku1_1X.ReadOnly = True
        Me.txtFhyo4_2Kingaku1_1X.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo4_2Kingaku1_1X.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1_1X.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1X.TabIndex = 3
        Me.txtFhyo4_2Kingaku1_1X.TabStop = False
        Me.txtFhyo4_2Kingaku1_1X.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku1_1X.Value = Nothing
        Me.txtFhyo4_2Kingaku1_1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1_1B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_2Kingaku1_1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_2Kingaku1_1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_2Kingaku1_1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_2Kingaku1_1B.Location = New System.Drawing.Point(342, 105)
        Me.txtFhyo4_2Kingaku1_1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1_1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1_1B.Name = "txtFhyo4_2Kingaku1_1B"
        Me.txtFhyo4_2Kingaku1_1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo4_2Kingaku1_1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1_1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1B.TabIndex = 1
        Me.txtFhyo4_2Kingaku1_1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku1_1B.Value = Nothing
        Me.txtFhyo4_2Kingaku1_1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1_1A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_2Kingaku1_1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_2Kingaku1_1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_2Kingaku1_1A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo4_2Kingaku1_1A.Location = New System.Drawing.Point(181, 105)
        Me.txtFhyo4_2Kingaku1_1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1_1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1_1A.Name = "txtFhyo4_2Kingaku1_1A"
        Me.txtFhyo4_2Kingaku1_1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo4_2Kingaku1_1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1_1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1_1A.TabIndex = 0
        Me.txtFhyo4_2Kingaku1_1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku1_1A.Value = Nothing
        Appearance268.TextHAlignAsString = "Center"
        Appearance268.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku1_1x2.Appearance = Appearance268
        Me.lblFhyo4_2Kingaku1_1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1_1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1_1x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku1_1x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku1_1x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku1_1x2.Location = New System.Drawing.Point(2, 107)
        Me.lblFhyo4_2Kingaku1_1x2.Name = "lblFhyo4_2Kingaku1_1x2"
        Me.lblFhyo4_2Kingaku1_1x2.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_2Kingaku1_1x2.TabIndex = 1797
        Me.lblFhyo4_2Kingaku1_1x2.Text = "の対価の額"
        Appearance269.TextHAlignAsString = "Center"
        Appearance269.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku1_1x3.Appearance = Appearance269
        Me.lblFhyo4_2Kingaku1_1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1_1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1_1x3.JustifyFull = True
        Me.lblFhyo4_2Kingaku1_1x3.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku1_1x3.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku1_1x3.Location = New System.Drawing.Point(2, 125)
        Me.lblFhyo4_2Kingaku1_1x3.Name = "lblFhyo4_2Kingaku1_1x3"
        Me.lblFhyo4_2Kingaku1_1x3.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_2Kingaku1_1x3.TabIndex = 1796
        Me.lblFhyo4_2Kingaku1_1x3.Text = "（付表４－２ ①－１）"
        Appearance270.TextHAlignAsString = "Center"
        Appearance270.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku1_1x1.Appearance = Appearance270
        Me.lblFhyo4_2Kingaku1_1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1_1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1_1x1.JustifyFull = True
        Me.lblFhyo4_2Kingaku1_1x1.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku1_1x1.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku1_1x1.Location = New System.Drawing.Point(2, 89)
        Me.lblFhyo4_2Kingaku1_1x1.Name = "lblFhyo4_2Kingaku1_1x1"
        Me.lblFhyo4_2Kingaku1_1x1.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_2Kingaku1_1x1.TabIndex = 1795
        Me.lblFhyo4_2Kingaku1_1x1.Text = "課税資産の譲渡等"
        Appearance271.TextHAlignAsString = "Center"
        Appearance271.TextVAlignAsString = "Middle"
        Me.lblFhyo4_2Kingaku1x2.Appearance = Appearance271
        Me.lblFhyo4_2Kingaku1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo4_2Kingaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo4_2Kingaku1x2.JustifyFull = True
        Me.lblFhyo4_2Kingaku1x2.JustifyPaddingLeft = 1
        Me.lblFhyo4_2Kingaku1x2.JustifyPaddingRight = 1
        Me.lblFhyo4_2Kingaku1x2.Location = New System.Drawing.Point(2, 167)
        Me.lblFhyo4_2Kingaku1x2.Name = "lblFhyo4_2Kingaku1x2"
        Me.lblFhyo4_2Kingaku1x2.Size = New System.Drawing.Size(175, 20)
        Me.lblFhyo4_2Kingaku1x2.TabIndex = 1784
        Me.lblFhyo4_2Kingaku1x2.Text = "（付表４－２ ①）"
        Me.JalnorexLine116.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DoubleLine
        Me.JalnorexLine116.Location = New System.Drawing.Point(0, 146)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine116.TabIndex = 1783
        Me.JalnorexLine116.TabStop = False
        Me.txtFhyo4_2Kingaku1A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_2Kingaku1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_2Kingaku1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1A.Location = New System.Drawing.Point(181, 155)
        Me.txtFhyo4_2Kingaku1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1A.Name = "txtFhyo4_2Kingaku1A"
        Me.txtFhyo4_2Kingaku1A.ReadOnly = True
        Me.txtFhyo4_2Kingaku1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo4_2Kingaku1A.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1A.TabIndex = 4
        Me.txtFhyo4_2Kingaku1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku1A.Value = Nothing
        Me.txtFhyo4_2Kingaku1C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku1C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1C.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_2Kingaku1C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_2Kingaku1C.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1C.Location = New System.Drawing.Point(503, 155)
        Me.txtFhyo4_2Kingaku1C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo4_2Kingaku1C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo4_2Kingaku1C.Name = "txtFhyo4_2Kingaku1C"
        Me.txtFhyo4_2Kingaku1C.ReadOnly = True
        Me.txtFhyo4_2Kingaku1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtFhyo4_2Kingaku1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo4_2Kingaku1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1C.TabIndex = 6
        Me.txtFhyo4_2Kingaku1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo4_2Kingaku1C.Value = Nothing
        Me.txtFhyo4_2Kingaku1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo4_2Kingaku1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo4_2Kingaku1B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFhyo4_2Kingaku1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo4_2Kingaku1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo4_2Kingaku1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo4_2Kingaku1B.Location = New System.Drawing.Point(342, 155)
    End Sub

End Class
