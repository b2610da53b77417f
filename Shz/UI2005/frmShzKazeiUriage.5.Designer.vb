Partial Public Class frmShzKazeiUriage
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase


    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblMeisai14
        '
        Me.lblMeisai14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai14.JustifyFull = True
        Me.lblMeisai14.JustifyPaddingLeft = 10
        Me.lblMeisai14.JustifyPaddingRight = 10
        Me.lblMeisai14.Location = New System.Drawing.Point(58, 637)
        Me.lblMeisai14.Name = "lblMeisai14"
        Me.lblMeisai14.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai14.TabIndex = 19
        Me.lblMeisai14.Text = "⑬のうち、課税売上げにならないもの"
        '
        'lblMeisai13
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblMeisai13.Appearance = Appearance62
        Me.lblMeisai13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai13.JustifyFull = True
        Me.lblMeisai13.JustifyPaddingLeft = 10
        Me.lblMeisai13.JustifyPaddingRight = 10
        Me.lblMeisai13.Location = New System.Drawing.Point(58, 588)
        Me.lblMeisai13.Name = "lblMeisai13"
        Me.lblMeisai13.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai13.TabIndex = 18
        Me.lblMeisai13.Text = "業務用固定資産等の譲渡収入金額"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kakomi
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 441)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine2.TabIndex = 17
        Me.JalnorexLine2.TabStop = False
        '
        'lblMeisai12
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblMeisai12.Appearance = Appearance63
        Me.lblMeisai12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai12.JustifyFull = True
        Me.lblMeisai12.JustifyPaddingLeft = 10
        Me.lblMeisai12.JustifyPaddingRight = 10
        Me.lblMeisai12.Location = New System.Drawing.Point(58, 539)
        Me.lblMeisai12.Name = "lblMeisai12"
        Me.lblMeisai12.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai12.TabIndex = 16
        Me.lblMeisai12.Text = "差引課税売上高（⑩－⑪）"
        '
        'lblMeisai11
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblMeisai11.Appearance = Appearance64
        Me.lblMeisai11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai11.JustifyFull = True
        Me.lblMeisai11.JustifyPaddingLeft = 10
        Me.lblMeisai11.JustifyPaddingRight = 10
        Me.lblMeisai11.Location = New System.Drawing.Point(58, 490)
        Me.lblMeisai11.Name = "lblMeisai11"
        Me.lblMeisai11.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai11.TabIndex = 15
        Me.lblMeisai11.Text = "⑩のうち、課税売上げにならないもの"
        '
        'lblMeisai10
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblMeisai10.Appearance = Appearance65
        Me.lblMeisai10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMeisai10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai10.JustifyFull = True
        Me.lblMeisai10.JustifyPaddingLeft = 10
        Me.lblMeisai10.JustifyPaddingRight = 10
        Me.lblMeisai10.Location = New System.Drawing.Point(58, 441)
        Me.lblMeisai10.Name = "lblMeisai10"
        Me.lblMeisai10.Size = New System.Drawing.Size(511, 50)
        Me.lblMeisai10.TabIndex = 14
        Me.lblMeisai10.Text = "損益計算書の収入金額"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kakomi
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 294)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(59, 148)
        Me.JalnorexLine1.TabIndex = 13
        Me.JalnorexLine1.TabStop = False
        '
        'lblNougyo
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblNougyo.Appearance = Appearance66
        Me.lblNougyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNougyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNougyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNougyo.Location = New System.Drawing.Point(29, 147)
        Me.lblNougyo.Name = "lblNougyo"
        Me.lblNougyo.Size = New System.Drawing.Size(30, 148)
        Me.lblNougyo.TabIndex = 6
        Me.lblNougyo.Text = "農業"
        '
        'lblEigyo
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblEigyo.Appearance = Appearance67
        Me.lblEigyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEigyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEigyo.Location = New System.Drawing.Point(29, -1)
        Me.lblEigyo.Name = "lblEigyo"
        Me.lblEigyo.Size = New System.Drawing.Size(30, 149)
        Me.lblEigyo.TabIndex = 2
        Me.lblEigyo.Text = "営  業  等  "
        '
        'lblUriagedaka
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblUriagedaka.Appearance = Appearance68
        Me.lblUriagedaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUriagedaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblUriagedaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriagedaka.Location = New System.Drawing.Point(0, -1)
        Me.lblUriagedaka.Name = "lblUriagedaka"
        Me.lblUriagedaka.Size = New System.Drawing.Size(30, 296)
        Me.lblUriagedaka.TabIndex = 1
        Me.lblUriagedaka.Text = "事業所得に係る課税売上高"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kakomi
        Me.JalnorexLine22.Location = New System.Drawing.Point(58, -1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(511, 51)
        Me.JalnorexLine22.TabIndex = 63
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kakomi
        Me.JalnorexLine24.Location = New System.Drawing.Point(58, 98)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine24.TabIndex = 73
        Me.JalnorexLine24.TabStop = False
        '
        'lblMeisai2
        '
        Appearance69.TextHAlignAsString = "Center"
        Me.lblMeisai2.Appearance = Appearance69
        Me.lblMeisai2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMeisai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisai2.JustifyFull = True
        Me.lblMeisai2.JustifyPaddingLeft = 10
        Me.lblMeisai2.JustifyPaddingRight = 10
        Me.lblMeisai2.Location = New System.Drawing.Point(69, 55)
        Me.lblMeisai2.Name = "lblMeisai2"
        Me.lblMeisai2.Size = New System.Drawing.Size(443, 17)
        Me.lblMeisai2.TabIndex = 4
        Me.lblMeisai2.Text = "①のうち、課税売上げにならないもの"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kakomi
        Me.JalnorexLine23.Location = New System.Drawing.Point(58, 49)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(511, 50)
        Me.JalnorexLine23.TabIndex = 71
        Me.JalnorexLine23.TabStop = False
        '
        'txtFudousan8
        '
        Me.txtFudousan8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFudousan8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudousan8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudousan8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudousan8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudousan8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudousan8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudousan8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFudousan8.Location = New System.Drawing.Point(608, 355)
        Me.txtFudousan8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudousan8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudousan8.Name = "txtFudousan8"
        Me.txtFudousan8.ReadOnly = True
        Me.txtFudousan8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudousan8.Size = New System.Drawing.Size(160, 25)
        Me.txtFudousan8.Spin = New GrapeCity.Win.Input.Spin(0, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudousan8.TabIndex = 6
        Me.txtFudousan8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudousan8.Value = Nothing
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kakomi
        Me.JalnorexLine10.Location = New System.Drawing.Point(599, 343)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine10.TabIndex = 49
        Me.JalnorexLine10.TabStop = False
        '
        'txtFudousan7
        '
        Me.txtFudousan7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFudousan7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudousan7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudousan7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudousan7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudousan7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudousan7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtFudousan7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtFudousan7.Location = New System.Drawing.Point(608, 306)
        Me.txtFudousan7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudousan7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudousan7.Name = "txtFudousan7"
        Me.txtFudousan7.ReadOnly = True
        Me.txtFudousan7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFudousan7.Size = New System.Drawing.Size(160, 25)
        Me.txtFudousan7.Spin = New GrapeCity.Win.Input.Spin(0, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFudousan7.TabIndex = 5
        Me.txtFudousan7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudousan7.Value = Nothing
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kakomi
        Me.JalnorexLine11.Location = New System.Drawing.Point(599, 294)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine11.TabIndex = 50
        Me.JalnorexLine11.TabStop = False
        '
        'txtNougyo5
        '
        Me.txtNougyo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNougyo5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNougyo5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNougyo5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNougyo5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNougyo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNougyo5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNougyo5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNougyo5.Location = New System.Drawing.Point(608, 208)
        Me.txtNougyo5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNougyo5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNougyo5.Name = "txtNougyo5"
        Me.txtNougyo5.ReadOnly = True
        Me.txtNougyo5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNougyo5.Size = New System.Drawing.Size(160, 25)
        Me.txtNougyo5.Spin = New GrapeCity.Win.Input.Spin(0, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNougyo5.TabIndex = 4
        Me.txtNougyo5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNougyo5.Value = Nothing
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kakomi
        Me.JalnorexLine13.Location = New System.Drawing.Point(599, 196)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine13.TabIndex = 52
        Me.JalnorexLine13.TabStop = False
        '
        'txtNougyo4
        '
        Me.txtNougyo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNougyo4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNougyo4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNougyo4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNougyo4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNougyo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNougyo4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtNougyo4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNougyo4.Location = New System.Drawing.Point(608, 161)
        Me.txtNougyo4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNougyo4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNougyo4.Name = "txtNougyo4"
        Me.txtNougyo4.ReadOnly = True
        Me.txtNougyo4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNougyo4.Size = New System.Drawing.Size(160, 25)
        Me.txtNougyo4.Spin = New GrapeCity.Win.Input.Spin(0, 1.0R, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNougyo4.TabIndex = 3
        Me.txtNougyo4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNougyo4.Value = Nothing
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kakomi
        Me.JalnorexLine6.Location = New System.Drawing.Point(599, 147)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(177, 50)
        Me.JalnorexLine6.TabIndex = 45
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Reiryo
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(2, 30)
        Me.JalnorexLine31.TabIndex = 553
        Me.JalnorexLine31.TabStop = False
        '
        'lblKomoku
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = Appearance70
        Me.lblKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku.JustifyFull = True
        Me.lblKomoku.JustifyPaddingLeft = 50
        Me.lblKomoku.JustifyPaddingRight = 50
        Me.lblKomoku.Location = New System.Drawing.Point(1, 0)
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Size = New System.Drawing.Size(568, 31)
        Me.lblKomoku.TabIndex = 0
        Me.lblKomoku.Text = "項目"
        '
        'lblKingaku
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance71
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 50
        Me.lblKingaku.JustifyPaddingRight = 50
        Me.lblKingaku.Location = New System.Drawing.Point(568, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(208, 31)
        Me.lblKingaku.TabIndex = 43
        Me.lblKingaku.Text = "金額"
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.JalnorexLine40)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine37)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine32)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine31)
        Me.pnlHeader.Controls.Add(Me.lblKomoku)
        Me.pnlHeader.Controls.Add(Me.lblKingaku)
        Me.pnlHeader.Location = New System.Drawing.Point(24, 39)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(777, 32)
        Me.pnlHeader.TabIndex = 62
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Reiryo
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(775, 1)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(2, 30)
        Me.JalnorexLine40.TabIndex = 555
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kentai
        Me.JalnorexLine37.LineWidth = 2
        Me.JalnorexLine37.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(774, 2)
        Me.JalnorexLine37.TabIndex = 554
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kentai
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(2, 29)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(774, 2)
        Me.JalnorexLine32.TabIndex = 532
        Me.JalnorexLine32.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance72.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance72
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 529
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
        Me.lblKoteiGuide.TabIndex = 0
        '
        'frmShzKazeiUriage
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmShzKazeiUriage"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBody, 0)
        Me.pnlBody.ResumeLayout(False)
        CType(Me.txtShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKariuke.ResumeLayout(False)
        CType(Me.txtKariuke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEigyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEigyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEigyo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKekka17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeisan16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisan15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisan14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisan13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotoku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotoku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotoku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudousan9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNougyo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudousan8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFudousan7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNougyo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNougyo4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
