Partial Class frmShzVR051ShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlLeft1
        '
        Me.pnlLeft1.Location = New System.Drawing.Point(8, 527)
        Me.pnlLeft1.Name = "pnlLeft1"
        Me.pnlLeft1.Size = New System.Drawing.Size(415, 756)
        Me.pnlLeft1.TabIndex = 7
        '
        'lblChihoShohizeiKeisan
        '
        Appearance28.BorderColor = System.Drawing.Color.Black
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKeisan.Appearance = Appearance28
        Me.lblChihoShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKeisan.JustifyFull = True
        Me.lblChihoShohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblChihoShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblChihoShohizeiKeisan.Location = New System.Drawing.Point(5, 462)
        Me.lblChihoShohizeiKeisan.Name = "lblChihoShohizeiKeisan"
        Me.lblChihoShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblChihoShohizeiKeisan.TabIndex = 1278
        Me.lblChihoShohizeiKeisan.Text = "この申告書による地方消費税の税額の計算"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LineWithLine
        Me.JalnorexLine55.Location = New System.Drawing.Point(383, 42)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 708)
        Me.JalnorexLine55.TabIndex = 1831
        Me.JalnorexLine55.TabStop = False
        '
        'txtKaniKingaku15
        '
        Me.txtKaniKingaku15.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku15.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku15.Location = New System.Drawing.Point(216, 416)
        Me.txtKaniKingaku15.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku15.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku15.Name = "txtKaniKingaku15"
        Me.txtKaniKingaku15.ReadOnly = True
        Me.txtKaniKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku15.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku15.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku15.TabIndex = 14
        Me.txtKaniKingaku15.Value = Nothing
        '
        'txtKaniKingaku6
        '
        Me.txtKaniKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku6.Location = New System.Drawing.Point(216, 170)
        Me.txtKaniKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku6.Name = "txtKaniKingaku6"
        Me.txtKaniKingaku6.ReadOnly = True
        Me.txtKaniKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku6.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku6.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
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
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Top"
        Me.lblKaniKingaku22x2.Appearance = Appearance1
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
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblKaniKingaku23x2.Appearance = Appearance2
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
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblKaniKingaku23x1.Appearance = Appearance3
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
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftUnAvoidableToRightUncertainElement
        Me.JalnorexLine69.Location = New System.Drawing.Point(5, 658)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine69.TabIndex = 1362
        Me.JalnorexLine69.TabStop = False
        '
        'lblKaniKingaku22x1
        '
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblKaniKingaku22x1.Appearance = Appearance4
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
        Me.JalnorexLine68.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftUnAvoidableToRightUncertainElement
        Me.JalnorexLine68.Location = New System.Drawing.Point(5, 628)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine68.TabIndex = 1360
        Me.JalnorexLine68.TabStop = False
        '
        'lblKaniKingaku5x2
        '
        Appearance5.TextVAlignAsString = "Top"
        Me.lblKaniKingaku5x2.Appearance = Appearance5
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
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblKaniKingaku5x1.Appearance = Appearance6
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
        Me.JalnorexLine67.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftUnAvoidableToRightUncertainElement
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
        Me.txtKaniKingaku18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku18.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku18.Location = New System.Drawing.Point(216, 521)
        Me.txtKaniKingaku18.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku18.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku18.Name = "txtKaniKingaku18"
        Me.txtKaniKingaku18.ReadOnly = True
        Me.txtKaniKingaku18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku18.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku18.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku18.TabIndex = 17
        Me.txtKaniKingaku18.Value = Nothing
        '
        'txtKaniKingaku17
        '
        Me.txtKaniKingaku17.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku17.Location = New System.Drawing.Point(216, 491)
        Me.txtKaniKingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku17.Name = "txtKaniKingaku17"
        Me.txtKaniKingaku17.ReadOnly = True
        Me.txtKaniKingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku17.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku17.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku17.TabIndex = 16
        Me.txtKaniKingaku17.Value = Nothing
        '
        'txtKaniKingaku5
        '
        Me.txtKaniKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaniKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku5.Location = New System.Drawing.Point(216, 143)
        Me.txtKaniKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku5.Name = "txtKaniKingaku5"
        Me.txtKaniKingaku5.ReadOnly = True
        Me.txtKaniKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku5.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku5.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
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
        Me.txtKaniKingaku23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku23.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku23.Location = New System.Drawing.Point(216, 663)
        Me.txtKaniKingaku23.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku23.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku23.Name = "txtKaniKingaku23"
        Me.txtKaniKingaku23.ReadOnly = True
        Me.txtKaniKingaku23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku23.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku23.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku23.TabIndex = 22
        Me.txtKaniKingaku23.TabStop = False
        Me.txtKaniKingaku23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKaniKingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku23.Value = Nothing
        '
        'txtKaniKingaku20
        '
        Me.txtKaniKingaku20.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku20.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku20.Location = New System.Drawing.Point(216, 580)
        Me.txtKaniKingaku20.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku20.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku20.Name = "txtKaniKingaku20"
        Me.txtKaniKingaku20.ReadOnly = True
        Me.txtKaniKingaku20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku20.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku20.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku20.TabIndex = 19
        Me.txtKaniKingaku20.TabStop = False
        Me.txtKaniKingaku20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKaniKingaku20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku20.Value = Nothing
        '
        'txtKaniKingaku22
        '
        Me.txtKaniKingaku22.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku22.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku22.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku22.Location = New System.Drawing.Point(216, 633)
        Me.txtKaniKingaku22.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku22.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku22.Name = "txtKaniKingaku22"
        Me.txtKaniKingaku22.ReadOnly = True
        Me.txtKaniKingaku22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku22.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku22.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku22.TabIndex = 21
        Me.txtKaniKingaku22.TabStop = False
        Me.txtKaniKingaku22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKaniKingaku22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku22.Value = Nothing
        '
        'txtKaniKingaku25
        '
        Me.txtKaniKingaku25.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku25.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku25.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku25.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku25.Location = New System.Drawing.Point(216, 723)
        Me.txtKaniKingaku25.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku25.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku25.Name = "txtKaniKingaku25"
        Me.txtKaniKingaku25.ReadOnly = True
        Me.txtKaniKingaku25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku25.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku25.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku25.TabIndex = 24
        Me.txtKaniKingaku25.TabStop = False
        Me.txtKaniKingaku25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKaniKingaku25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku25.Value = Nothing
        '
        'txtKaniKingaku14
        '
        Me.txtKaniKingaku14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku14.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku14.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaniKingaku14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaniKingaku14.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaniKingaku14.Location = New System.Drawing.Point(216, 392)
        Me.txtKaniKingaku14.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKaniKingaku14.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKaniKingaku14.Name = "txtKaniKingaku14"
        Me.txtKaniKingaku14.ReadOnly = True
        Me.txtKaniKingaku14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.IncrementalSearch, GrapeCity.Win.Input.KeyActions.NextItem, GrapeCity.Win.Input.KeyActions.PrevItem})
        Me.txtKaniKingaku14.Size = New System.Drawing.Size(160, 21)
        Me.txtKaniKingaku14.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Change, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaniKingaku14.TabIndex = 13
        Me.txtKaniKingaku14.TabStop = False
        Me.txtKaniKingaku14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKaniKingaku14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaniKingaku14.Value = Nothing
        '
        'txtKaniKingaku16
        '
        Me.txtKaniKingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaniKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaniKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")

    End Sub

End Class
