Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'chkTokureitekiyoMuko
        '
        Me.chkTokureitekiyoMuko.Name = "chkTokureitekiyoMuko"
        Me.chkTokureitekiyoMuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureitekiyoMuko.TabIndex = 22
        Me.chkTokureitekiyoMuko.Text = "無"
        '
        'chkTokureitekiyoYuko
        '
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance23.FontData.SizeInPoints = 11.0!
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.chkTokureitekiyoYuko.Appearance = Appearance23
        Me.chkTokureitekiyoYuko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoYuko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkTokureitekiyoYuko.Location = New System.Drawing.Point(228, 326)
        Me.chkTokureitekiyoYuko.Name = "chkTokureitekiyoYuko"
        Me.chkTokureitekiyoYuko.Size = New System.Drawing.Size(50, 21)
        Me.chkTokureitekiyoYuko.TabIndex = 21
        Me.chkTokureitekiyoYuko.Text = "有"
        '
        'lblTokureitekiyo2
        '
        Appearance39.BorderColor = System.Drawing.Color.Black
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTokureitekiyo2.Appearance = Appearance39
        Me.lblTokureitekiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureitekiyo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokureitekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureitekiyo2.Location = New System.Drawing.Point(216, 321)
        Me.lblTokureitekiyo2.Name = "lblTokureitekiyo2"
        Me.lblTokureitekiyo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokureitekiyo2.Size = New System.Drawing.Size(134, 30)
        Me.lblTokureitekiyo2.TabIndex = 1383
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(373, 700)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'pnlLeft1
        '
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine79)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku6)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x3)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x3)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine69)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine68)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku5x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku5x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine67)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku18)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku17)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku5)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku23)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku20)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku22)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku25)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku14)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku16)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku16x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku15x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku21)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku12)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku11)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku10)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine44)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine43)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine42)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine41)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine40)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine39)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine38)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine37)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine36)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine30)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku25x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku24x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango24)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku25x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku24x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango23)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku24)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine19)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku23x4)
        Me.pnlLeft1.Controls.Add(Me.lblBango22)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine18)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku22x4)
        Me.pnlLeft1.Controls.Add(Me.lblBango21)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku21x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango20)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku21x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango19)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku20x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango18)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku19)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku19x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine16)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku20x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku19x1)
        Me.pnlLeft1.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlLeft1.Controls.Add(Me.lblBango17)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku18x2)
        Me.pnlLeft1.Controls.Add(Me.lblBango16)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku17x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine15)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku18x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku17x1)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKazeihyojun)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku16x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine14)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku15)
        Me.pnlLeft1.Controls.Add(Me.lblBango14)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku15x2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine13)
        Me.pnlLeft1.Controls.Add(Me.lblBango13)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku14x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku14x1)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku13x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango12)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku13)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku13x2)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft1.Controls.Add(Me.lblKeta)
        Me.pnlLeft1.Controls.Add(Me.lblBango11)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku12x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku12x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango10)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku11x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku11x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango9)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku10x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku10x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango8)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku9x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku9x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku4)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku3)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku2)
        Me.pnlLeft1.Controls.Add(Me.lblBango7)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku8)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku8x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku8x1)
        Me.pnlLeft1.Controls.Add(Me.txtKaniKingaku7)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku7x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku7x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango6)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku6x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku6x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango5)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku5x3)
        Me.pnlLeft1.Controls.Add(Me.lblKojozeigaku)
        Me.pnlLeft1.Controls.Add(Me.lblBango4)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku4x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku4x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango3)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku3x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku3x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku2x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku2x1)
        Me.pnlLeft1.Controls.Add(Me.lblBango1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku1x2)
        Me.pnlLeft1.Controls.Add(Me.lblKaniKingaku1x1)
        Me.pnlLeft1.Controls.Add(Me.lblShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine4)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine11)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine10)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine8)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine7)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine5)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine56)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine17)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine20)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine21)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine33)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine34)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine35)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine22)
        Me.pnlLeft1.Location = New System.Drawing.Point(8, 467)
        Me.pnlLeft1.Name = "pnlLeft1"
        Me.pnlLeft1.Size = New System.Drawing.Size(415, 756)
        Me.pnlLeft1.TabIndex = 6
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine79.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine79.Location = New System.Drawing.Point(384, 438)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(25, 25)
        Me.JalnorexLine79.TabIndex = 1364
        Me.JalnorexLine79.TabStop = False
        '
        'txtKaniKingaku6
        '
        Me.txtKaniKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku6.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtKaniKingaku6.Location = New System.Drawing.Point(216, 170)
        Me.txtKaniKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku6.Name = "txtKaniKingaku6"
        Me.txtKaniKingaku6.ReadOnly = True
        Me.txtKaniKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku6.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku6.TabIndex = 5
        Me.txtKaniKingaku6.Value = Nothing
        '
        'lblKaniKingaku22x3
        '
        Me.lblKaniKingaku22x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaniKingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku22x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku22x3.IsEllipse = True
        Me.lblKaniKingaku22x3.Location = New System.Drawing.Point(102, 643)
        Me.lblKaniKingaku22x3.Name = "lblKaniKingaku22x3"
        Me.lblKaniKingaku22x3.Size = New System.Drawing.Size(13, 13)
        Me.lblKaniKingaku22x3.TabIndex = 1312
        Me.lblKaniKingaku22x3.TabStop = False
        Me.lblKaniKingaku22x3.Text = "21"
        Me.lblKaniKingaku22x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKaniKingaku22x2
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Top"
        Me.lblKaniKingaku22x2.Appearance = Appearance27
        Me.lblKaniKingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku22x2.JustifyPaddingLeft = 10
        Me.lblKaniKingaku22x2.JustifyPaddingRight = 10
        Me.lblKaniKingaku22x2.Location = New System.Drawing.Point(6, 643)
        Me.lblKaniKingaku22x2.Name = "lblKaniKingaku22x2"
        Me.lblKaniKingaku22x2.Size = New System.Drawing.Size(178, 15)
        Me.lblKaniKingaku22x2.TabIndex = 1361
        Me.lblKaniKingaku22x2.Text = "(⑳－　)"
        '
        'lblKaniKingaku23x3
        '
        Me.lblKaniKingaku23x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblKaniKingaku23x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku23x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKaniKingaku23x3.IsEllipse = True
        Me.lblKaniKingaku23x3.Location = New System.Drawing.Point(74, 673)
        Me.lblKaniKingaku23x3.Name = "lblKaniKingaku23x3"
        Me.lblKaniKingaku23x3.Size = New System.Drawing.Size(13, 13)
        Me.lblKaniKingaku23x3.TabIndex = 1322
        Me.lblKaniKingaku23x3.TabStop = False
        Me.lblKaniKingaku23x3.Text = "21"
        Me.lblKaniKingaku23x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKaniKingaku23x2
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Top"
        Me.lblKaniKingaku23x2.Appearance = Appearance29
        Me.lblKaniKingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku23x2.JustifyPaddingLeft = 10
        Me.lblKaniKingaku23x2.JustifyPaddingRight = 10
        Me.lblKaniKingaku23x2.Location = New System.Drawing.Point(6, 673)
        Me.lblKaniKingaku23x2.Name = "lblKaniKingaku23x2"
        Me.lblKaniKingaku23x2.Size = New System.Drawing.Size(178, 15)
        Me.lblKaniKingaku23x2.TabIndex = 1363
        Me.lblKaniKingaku23x2.Text = "(　－⑳)"
        '
        'lblKaniKingaku23x1
        '
        Appearance30.TextVAlignAsString = "Bottom"
        Me.lblKaniKingaku23x1.Appearance = Appearance30
        Me.lblKaniKingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku23x1.JustifyFull = True
        Me.lblKaniKingaku23x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku23x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku23x1.Location = New System.Drawing.Point(6, 659)
        Me.lblKaniKingaku23x1.Name = "lblKaniKingaku23x1"
        Me.lblKaniKingaku23x1.Size = New System.Drawing.Size(178, 15)
        Me.lblKaniKingaku23x1.TabIndex = 1316
        Me.lblKaniKingaku23x1.Text = "中間納付還付譲渡割額"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine69.Location = New System.Drawing.Point(5, 658)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine69.TabIndex = 1362
        Me.JalnorexLine69.TabStop = False
        '
        'lblKaniKingaku22x1
        '
        Appearance31.TextVAlignAsString = "Bottom"
        Me.lblKaniKingaku22x1.Appearance = Appearance31
        Me.lblKaniKingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku22x1.JustifyFull = True
        Me.lblKaniKingaku22x1.JustifyPaddingLeft = 10
        Me.lblKaniKingaku22x1.JustifyPaddingRight = 10
        Me.lblKaniKingaku22x1.Location = New System.Drawing.Point(6, 629)
        Me.lblKaniKingaku22x1.Name = "lblKaniKingaku22x1"
        Me.lblKaniKingaku22x1.Size = New System.Drawing.Size(178, 15)
        Me.lblKaniKingaku22x1.TabIndex = 1307
        Me.lblKaniKingaku22x1.Text = "納付譲渡割額"
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine68.Location = New System.Drawing.Point(5, 628)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine68.TabIndex = 1360
        Me.JalnorexLine68.TabStop = False
        '
        'lblKaniKingaku5x2
        '
        Appearance32.TextVAlignAsString = "Top"
        Me.lblKaniKingaku5x2.Appearance = Appearance32
        Me.lblKaniKingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku5x2.JustifyFull = True
        Me.lblKaniKingaku5x2.JustifyPaddingLeft = 5
        Me.lblKaniKingaku5x2.JustifyPaddingRight = 5
        Me.lblKaniKingaku5x2.Location = New System.Drawing.Point(28, 153)
        Me.lblKaniKingaku5x2.Name = "lblKaniKingaku5x2"
        Me.lblKaniKingaku5x2.Size = New System.Drawing.Size(156, 15)
        Me.lblKaniKingaku5x2.TabIndex = 1359
        Me.lblKaniKingaku5x2.Text = "に係る税額"
        '
        'lblKaniKingaku5x1
        '
        Appearance33.TextVAlignAsString = "Bottom"
        Me.lblKaniKingaku5x1.Appearance = Appearance33
        Me.lblKaniKingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKaniKingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaniKingaku5x1.JustifyFull = True
        Me.lblKaniKingaku5x1.JustifyPaddingLeft = 5
        Me.lblKaniKingaku5x1.JustifyPaddingRight = 5
        Me.lblKaniKingaku5x1.Location = New System.Drawing.Point(28, 139)
        Me.lblKaniKingaku5x1.Name = "lblKaniKingaku5x1"
        Me.lblKaniKingaku5x1.Size = New System.Drawing.Size(156, 15)
        Me.lblKaniKingaku5x1.TabIndex = 1197
        Me.lblKaniKingaku5x1.Text = "返還等対価"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine67.Location = New System.Drawing.Point(27, 138)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(158, 31)
        Me.JalnorexLine67.TabIndex = 1358
        Me.JalnorexLine67.TabStop = False
        '
        'txtKaniKingaku18
        '
        Me.txtKaniKingaku18.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku18.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtKaniKingaku18.Location = New System.Drawing.Point(216, 521)
        Me.txtKaniKingaku18.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku18.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku18.Name = "txtKaniKingaku18"
        Me.txtKaniKingaku18.ReadOnly = True
        Me.txtKaniKingaku18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku18.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku18.TabIndex = 17
        Me.txtKaniKingaku18.Value = Nothing
        '
        'txtKaniKingaku17
        '
        Me.txtKaniKingaku17.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku17.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtKaniKingaku17.Location = New System.Drawing.Point(216, 491)
        Me.txtKaniKingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku17.Name = "txtKaniKingaku17"
        Me.txtKaniKingaku17.ReadOnly = True
        Me.txtKaniKingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku17.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku17.TabIndex = 16
        Me.txtKaniKingaku17.Value = Nothing
        '
        'txtKaniKingaku5
        '
        Me.txtKaniKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku5.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtKaniKingaku5.Location = New System.Drawing.Point(216, 143)
        Me.txtKaniKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku5.Name = "txtKaniKingaku5"
        Me.txtKaniKingaku5.ReadOnly = True
        Me.txtKaniKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku5.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku5.TabIndex = 4
        Me.txtKaniKingaku5.Value = Nothing
        '
        'txtKaniKingaku23
        '
        Me.txtKaniKingaku23.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku23.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku23.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtKaniKingaku23.Location = New System.Drawing.Point(216, 663)
        Me.txtKaniKingaku23.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku23.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku23.Name = "txtKaniKingaku23"
        Me.txtKaniKingaku23.ReadOnly = True
        Me.txtKaniKingaku23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaniKingaku23.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku23.TabIndex = 22
        Me.txtKaniKingaku23.TabStop = False
        Me.txtKaniKingaku23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKaniKingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaniKingaku23.Value = Nothing
        '
        'txtKaniKingaku20
        '
        Me.txtKaniKingaku20.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
