Option Explicit On
Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShzV272Fuhyo1
    Inherits frmShz8PerTreePageBase
#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtFhyo1Kingaku1_1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1Kingaku1_1C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku1_1C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_1C.TabIndex = 6
        Me.txtFhyo1Kingaku1_1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1_1C.Value = Nothing
        '
        'txtFhyo1Kingaku1_1B
        '
        Me.txtFhyo1Kingaku1_1B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo1Kingaku1_1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1_1B.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo1Kingaku1_1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1_1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku1_1B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1_1B.Location = New System.Drawing.Point(342, 49)
        Me.txtFhyo1Kingaku1_1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1_1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1_1B.Name = "txtFhyo1Kingaku1_1B"
        Me.txtFhyo1Kingaku1_1B.ReadOnly = True
        Me.txtFhyo1Kingaku1_1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1Kingaku1_1B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo1Kingaku1_1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1_1B.TabIndex = 5
        Me.txtFhyo1Kingaku1_1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1_1B.Value = Nothing
        '
        'txtFhyo1Kingaku1D
        '
        Me.txtFhyo1Kingaku1D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku1D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo1Kingaku1D.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtFhyo1Kingaku1D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo1Kingaku1D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1D.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo1Kingaku1D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo1Kingaku1D.Location = New System.Drawing.Point(664, 16)
        Me.txtFhyo1Kingaku1D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo1Kingaku1D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo1Kingaku1D.Name = "txtFhyo1Kingaku1D"
        Me.txtFhyo1Kingaku1D.ReadOnly = True
        Me.txtFhyo1Kingaku1D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo1Kingaku1D.Size = New System.Drawing.Size(156, 24)
        Me.txtFhyo1Kingaku1D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo1Kingaku1D.TabIndex = 3
        Me.txtFhyo1Kingaku1D.TabStop = False
        Me.txtFhyo1Kingaku1D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo1Kingaku1D.Value = Nothing
        '
        'lblFhyo1Kingaku16No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku16No.Appearance = Appearance1
        Me.lblFhyo1Kingaku16No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku16No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku16No.Location = New System.Drawing.Point(158, 783)
        Me.lblFhyo1Kingaku16No.Name = "lblFhyo1Kingaku16No"
        Me.lblFhyo1Kingaku16No.Size = New System.Drawing.Size(20, 34)
        Me.lblFhyo1Kingaku16No.TabIndex = 130
        Me.lblFhyo1Kingaku16No.Text = "⑯"
        '
        'lblFhyo1Kingaku162
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku162.Appearance = Appearance2
        Me.lblFhyo1Kingaku162.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku162.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku162.JustifyFull = True
        Me.lblFhyo1Kingaku162.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku162.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku162.Location = New System.Drawing.Point(2, 800)
        Me.lblFhyo1Kingaku162.Name = "lblFhyo1Kingaku162"
        Me.lblFhyo1Kingaku162.Size = New System.Drawing.Size(155, 18)
        Me.lblFhyo1Kingaku162.TabIndex = 129
        Me.lblFhyo1Kingaku162.Text = "（⑮－⑭）"
        '
        'lblFhyo1Kingaku161
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku161.Appearance = Appearance3
        Me.lblFhyo1Kingaku161.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku161.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku161.JustifyFull = True
        Me.lblFhyo1Kingaku161.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku161.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku161.Location = New System.Drawing.Point(2, 780)
        Me.lblFhyo1Kingaku161.Name = "lblFhyo1Kingaku161"
        Me.lblFhyo1Kingaku161.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku161.TabIndex = 128
        Me.lblFhyo1Kingaku161.Text = "合計差引譲渡割額"
        '
        'lblFhyo1Kingaku15No
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku15No.Appearance = Appearance4
        Me.lblFhyo1Kingaku15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku15No.Location = New System.Drawing.Point(158, 744)
        Me.lblFhyo1Kingaku15No.Name = "lblFhyo1Kingaku15No"
        Me.lblFhyo1Kingaku15No.Size = New System.Drawing.Size(20, 27)
        Me.lblFhyo1Kingaku15No.TabIndex = 127
        Me.lblFhyo1Kingaku15No.Text = "⑮"
        '
        'lblFhyo1Kingaku14No
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku14No.Appearance = Appearance5
        Me.lblFhyo1Kingaku14No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku14No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku14No.Location = New System.Drawing.Point(158, 697)
        Me.lblFhyo1Kingaku14No.Name = "lblFhyo1Kingaku14No"
        Me.lblFhyo1Kingaku14No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku14No.TabIndex = 126
        Me.lblFhyo1Kingaku14No.Text = "⑭"
        '
        'lblFhyo1Kingaku151
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku151.Appearance = Appearance6
        Me.lblFhyo1Kingaku151.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku151.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku151.JustifyFull = True
        Me.lblFhyo1Kingaku151.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku151.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku151.Location = New System.Drawing.Point(48, 738)
        Me.lblFhyo1Kingaku151.Name = "lblFhyo1Kingaku151"
        Me.lblFhyo1Kingaku151.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1Kingaku151.TabIndex = 125
        Me.lblFhyo1Kingaku151.Text = "納税額"
        '
        'lblFhyo1Kingaku141
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku141.Appearance = Appearance7
        Me.lblFhyo1Kingaku141.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku141.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku141.JustifyFull = True
        Me.lblFhyo1Kingaku141.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku141.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku141.Location = New System.Drawing.Point(48, 697)
        Me.lblFhyo1Kingaku141.Name = "lblFhyo1Kingaku141"
        Me.lblFhyo1Kingaku141.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1Kingaku141.TabIndex = 124
        Me.lblFhyo1Kingaku141.Text = "還付額"
        '
        'lblJotoWarigaku
        '
        Me.lblJotoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJotoWarigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJotoWarigaku.IsVertical = True
        Me.lblJotoWarigaku.Location = New System.Drawing.Point(13, 697)
        Me.lblJotoWarigaku.Name = "lblJotoWarigaku"
        Me.lblJotoWarigaku.Size = New System.Drawing.Size(18, 80)
        Me.lblJotoWarigaku.TabIndex = 123
        Me.lblJotoWarigaku.TabStop = False
        Me.lblJotoWarigaku.Text = "譲渡割額"
        Me.lblJotoWarigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Full
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 778)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine28.TabIndex = 122
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Full
        Me.JalnorexLine27.Location = New System.Drawing.Point(47, 737)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine27.TabIndex = 121
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thick
        Me.JalnorexLine26.Location = New System.Drawing.Point(47, 696)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine26.TabIndex = 120
        Me.JalnorexLine26.TabStop = False
        '
        'lblFhyo1Kingaku13No
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku13No.Appearance = Appearance8
        Me.lblFhyo1Kingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku13No.Location = New System.Drawing.Point(158, 655)
        Me.lblFhyo1Kingaku13No.Name = "lblFhyo1Kingaku13No"
        Me.lblFhyo1Kingaku13No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku13No.TabIndex = 119
        Me.lblFhyo1Kingaku13No.Text = "⑬"
        '
        'lblFhyo1Kingaku133
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku133.Appearance = Appearance9
        Me.lblFhyo1Kingaku133.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku133.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku133.JustifyFull = True
        Me.lblFhyo1Kingaku133.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku133.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku133.Location = New System.Drawing.Point(2, 682)
        Me.lblFhyo1Kingaku133.Name = "lblFhyo1Kingaku133"
        Me.lblFhyo1Kingaku133.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1Kingaku133.TabIndex = 118
        Me.lblFhyo1Kingaku133.Text = "（⑫－⑪）"
        '
        'lblFhyo1Kingaku132
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku132.Appearance = Appearance10
        Me.lblFhyo1Kingaku132.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku132.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku132.JustifyFull = True
        Me.lblFhyo1Kingaku132.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku132.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku132.Location = New System.Drawing.Point(2, 669)
        Me.lblFhyo1Kingaku132.Name = "lblFhyo1Kingaku132"
        Me.lblFhyo1Kingaku132.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1Kingaku132.TabIndex = 117
        Me.lblFhyo1Kingaku132.Text = "課税標準となる消費税額"
        '
        'lblFhyo1Kingaku131
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku131.Appearance = Appearance11
        Me.lblFhyo1Kingaku131.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku131.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku131.JustifyFull = True
        Me.lblFhyo1Kingaku131.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku131.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku131.Location = New System.Drawing.Point(2, 656)
        Me.lblFhyo1Kingaku131.Name = "lblFhyo1Kingaku131"
        Me.lblFhyo1Kingaku131.Size = New System.Drawing.Size(155, 13)
        Me.lblFhyo1Kingaku131.TabIndex = 116
        Me.lblFhyo1Kingaku131.Text = "合計差引地方消費税の"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Full
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 696)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine25.TabIndex = 115
        Me.JalnorexLine25.TabStop = False
        '
        'lblFhyo1Kingaku12No
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku12No.Appearance = Appearance12
        Me.lblFhyo1Kingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku12No.Location = New System.Drawing.Point(158, 614)
        Me.lblFhyo1Kingaku12No.Name = "lblFhyo1Kingaku12No"
        Me.lblFhyo1Kingaku12No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku12No.TabIndex = 114
        Me.lblFhyo1Kingaku12No.Text = "⑫"
        '
        'lblFhyo1Kingaku121
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku121.Appearance = Appearance13
        Me.lblFhyo1Kingaku121.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku121.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku121.JustifyFull = True
        Me.lblFhyo1Kingaku121.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku121.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku121.Location = New System.Drawing.Point(48, 614)
        Me.lblFhyo1Kingaku121.Name = "lblFhyo1Kingaku121"
        Me.lblFhyo1Kingaku121.Size = New System.Drawing.Size(109, 40)
        Me.lblFhyo1Kingaku121.TabIndex = 113
        Me.lblFhyo1Kingaku121.Text = "差引税額"
        '
        'lblFhyo1Kingaku11No
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku11No.Appearance = Appearance14
        Me.lblFhyo1Kingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku11No.Location = New System.Drawing.Point(158, 573)
        Me.lblFhyo1Kingaku11No.Name = "lblFhyo1Kingaku11No"
        Me.lblFhyo1Kingaku11No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku11No.TabIndex = 112
        Me.lblFhyo1Kingaku11No.Text = "⑪"
        '
        'lblFhyo1Kingaku112
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku112.Appearance = Appearance15
        Me.lblFhyo1Kingaku112.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku112.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku112.JustifyFull = True
        Me.lblFhyo1Kingaku112.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku112.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku112.Location = New System.Drawing.Point(48, 593)
        Me.lblFhyo1Kingaku112.Name = "lblFhyo1Kingaku112"
        Me.lblFhyo1Kingaku112.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1Kingaku112.TabIndex = 111
        Me.lblFhyo1Kingaku112.Text = "還付税額"
        '
        'lblFhyo1Kingaku111
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku111.Appearance = Appearance16
        Me.lblFhyo1Kingaku111.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku111.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku111.JustifyFull = True
        Me.lblFhyo1Kingaku111.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku111.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku111.Location = New System.Drawing.Point(48, 573)
        Me.lblFhyo1Kingaku111.Name = "lblFhyo1Kingaku111"
        Me.lblFhyo1Kingaku111.Size = New System.Drawing.Size(109, 20)
        Me.lblFhyo1Kingaku111.TabIndex = 110
        Me.lblFhyo1Kingaku111.Text = "控除不足"
        '
        'lblChihoShohizei3
        '
        Me.lblChihoShohizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei3.IsVertical = True
        Me.lblChihoShohizei3.Location = New System.Drawing.Point(31, 575)
        Me.lblChihoShohizei3.Name = "lblChihoShohizei3"
        Me.lblChihoShohizei3.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei3.TabIndex = 109
        Me.lblChihoShohizei3.TabStop = False
        Me.lblChihoShohizei3.Text = "る消費税額"
        Me.lblChihoShohizei3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChihoShohizei2
        '
        Me.lblChihoShohizei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei2.IsVertical = True
        Me.lblChihoShohizei2.Location = New System.Drawing.Point(16, 575)
        Me.lblChihoShohizei2.Name = "lblChihoShohizei2"
        Me.lblChihoShohizei2.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei2.TabIndex = 108
        Me.lblChihoShohizei2.TabStop = False
        Me.lblChihoShohizei2.Text = "課税標準とな"
        Me.lblChihoShohizei2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Full
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 654)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine24.TabIndex = 107
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Full
        Me.JalnorexLine23.Location = New System.Drawing.Point(47, 613)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(776, 1)
        Me.JalnorexLine23.TabIndex = 106
        Me.JalnorexLine23.TabStop = False
        '
        'lblChihoShohizei1
        '
        Me.lblChihoShohizei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoShohizei1.IsVertical = True
        Me.lblChihoShohizei1.Location = New System.Drawing.Point(1, 575)
        Me.lblChihoShohizei1.Name = "lblChihoShohizei1"
        Me.lblChihoShohizei1.Size = New System.Drawing.Size(15, 79)
        Me.lblChihoShohizei1.TabIndex = 105
        Me.lblChihoShohizei1.TabStop = False
        Me.lblChihoShohizei1.Text = "地方消費税の"
        Me.lblChihoShohizei1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Thick
        Me.JalnorexLine22.Location = New System.Drawing.Point(47, 572)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine22.TabIndex = 104
        Me.JalnorexLine22.TabStop = False
        '
        'lblFhyo1Kingaku10No
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku10No.Appearance = Appearance17
        Me.lblFhyo1Kingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku10No.Location = New System.Drawing.Point(158, 531)
        Me.lblFhyo1Kingaku10No.Name = "lblFhyo1Kingaku10No"
        Me.lblFhyo1Kingaku10No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku10No.TabIndex = 103
        Me.lblFhyo1Kingaku10No.Text = "⑩"
        '
        'lblFhyo1Kingaku102
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku102.Appearance = Appearance18
        Me.lblFhyo1Kingaku102.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku102.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku102.JustifyFull = True
        Me.lblFhyo1Kingaku102.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku102.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku102.Location = New System.Drawing.Point(2, 551)
        Me.lblFhyo1Kingaku102.Name = "lblFhyo1Kingaku102"
        Me.lblFhyo1Kingaku102.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku102.TabIndex = 102
        Me.lblFhyo1Kingaku102.Text = "（⑨－⑧）"
        '
        'lblFhyo1Kingaku101
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku101.Appearance = Appearance19
        Me.lblFhyo1Kingaku101.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku101.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku101.JustifyFull = True
        Me.lblFhyo1Kingaku101.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku101.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku101.Location = New System.Drawing.Point(2, 531)
        Me.lblFhyo1Kingaku101.Name = "lblFhyo1Kingaku101"
        Me.lblFhyo1Kingaku101.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku101.TabIndex = 101
        Me.lblFhyo1Kingaku101.Text = "合計差引税額"
        '
        'lblFhyo1Kingaku9No
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku9No.Appearance = Appearance20
        Me.lblFhyo1Kingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku9No.Location = New System.Drawing.Point(158, 490)
        Me.lblFhyo1Kingaku9No.Name = "lblFhyo1Kingaku9No"
        Me.lblFhyo1Kingaku9No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku9No.TabIndex = 100
        Me.lblFhyo1Kingaku9No.Text = "⑨"
        '
        'lblFhyo1Kingaku92
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku92.Appearance = Appearance21
        Me.lblFhyo1Kingaku92.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku92.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku92.JustifyFull = True
        Me.lblFhyo1Kingaku92.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku92.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku92.Location = New System.Drawing.Point(2, 510)
        Me.lblFhyo1Kingaku92.Name = "lblFhyo1Kingaku92"
        Me.lblFhyo1Kingaku92.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku92.TabIndex = 99
        Me.lblFhyo1Kingaku92.Text = "（②＋③－⑦）"
        '
        'lblFhyo1Kingaku91
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku91.Appearance = Appearance22
        Me.lblFhyo1Kingaku91.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku91.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku91.JustifyFull = True
        Me.lblFhyo1Kingaku91.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku91.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku91.Location = New System.Drawing.Point(2, 490)
        Me.lblFhyo1Kingaku91.Name = "lblFhyo1Kingaku91"
        Me.lblFhyo1Kingaku91.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku91.TabIndex = 98
        Me.lblFhyo1Kingaku91.Text = "差引税額"
        '
        'lblFhyo1Kingaku8No
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblFhyo1Kingaku8No.Appearance = Appearance23
        Me.lblFhyo1Kingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku8No.Location = New System.Drawing.Point(158, 449)
        Me.lblFhyo1Kingaku8No.Name = "lblFhyo1Kingaku8No"
        Me.lblFhyo1Kingaku8No.Size = New System.Drawing.Size(20, 40)
        Me.lblFhyo1Kingaku8No.TabIndex = 97
        Me.lblFhyo1Kingaku8No.Text = "⑧"
        '
        'lblFhyo1Kingaku82
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Top"
        Me.lblFhyo1Kingaku82.Appearance = Appearance24
        Me.lblFhyo1Kingaku82.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku82.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku82.JustifyFull = True
        Me.lblFhyo1Kingaku82.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku82.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku82.Location = New System.Drawing.Point(2, 469)
        Me.lblFhyo1Kingaku82.Name = "lblFhyo1Kingaku82"
        Me.lblFhyo1Kingaku82.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku82.TabIndex = 96
        Me.lblFhyo1Kingaku82.Text = "（⑦－②－③）"
        '
        'lblFhyo1Kingaku81
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Bottom"
        Me.lblFhyo1Kingaku81.Appearance = Appearance25
        Me.lblFhyo1Kingaku81.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo1Kingaku81.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo1Kingaku81.JustifyFull = True
        Me.lblFhyo1Kingaku81.JustifyPaddingLeft = 1
        Me.lblFhyo1Kingaku81.JustifyPaddingRight = 1
        Me.lblFhyo1Kingaku81.Location = New System.Drawing.Point(2, 449)
        Me.lblFhyo1Kingaku81.Name = "lblFhyo1Kingaku81"
        Me.lblFhyo1Kingaku81.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo1Kingaku81.TabIndex = 95
        Me.lblFhyo1Kingaku81.Text = "控除不足還付税額"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Full
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 572)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine21.TabIndex = 94
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Full
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 530)
    End Sub

#End Region

End Class
