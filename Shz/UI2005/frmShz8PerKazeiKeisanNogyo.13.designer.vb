Partial Public Class frmShz8PerKazeiKeisanNogyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtNogyoKazei1C.ReadOnly = True
        Me.txtNogyoKazei1C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEditModeMoveNext, GrapeCity.Win.Input.KeyActions.ExitEditModeMovePrev})
        Me.txtNogyoKazei1C.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1C.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1C.TabIndex = 2
        Me.txtNogyoKazei1C.TabStop = False
        Me.txtNogyoKazei1C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei1C.Value = Nothing
        'txtNogyoKazei1B
        Me.txtNogyoKazei1B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei1B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1B.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1B.Location = New System.Drawing.Point(319, 80)
        Me.txtNogyoKazei1B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1B.Name = "txtNogyoKazei1B"
        Me.txtNogyoKazei1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEditModeMoveNext, GrapeCity.Win.Input.KeyActions.ExitEditModeMovePrev})
        Me.txtNogyoKazei1B.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1B.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1B.TabIndex = 1
        Me.txtNogyoKazei1B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei1B.Value = Nothing
        'txtNogyoKazei1A
        Me.txtNogyoKazei1A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei1A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei1A.Location = New System.Drawing.Point(176, 80)
        Me.txtNogyoKazei1A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei1A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei1A.Name = "txtNogyoKazei1A"
        Me.txtNogyoKazei1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEditModeMoveNext, GrapeCity.Win.Input.KeyActions.ExitEditModeMovePrev})
        Me.txtNogyoKazei1A.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei1A.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei1A.TabIndex = 0
        Me.txtNogyoKazei1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei1A.Value = Nothing
        'txtNogyoKazei2KajiA
        Me.txtNogyoKazei2KajiA.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei2KajiA.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNogyoKazei2KajiA.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2KajiA.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei2KajiA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei2KajiA.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNogyoKazei2KajiA.Location = New System.Drawing.Point(176, 114)
        Me.txtNogyoKazei2KajiA.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei2KajiA.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei2KajiA.Name = "txtNogyoKazei2KajiA"
        Me.txtNogyoKazei2KajiA.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitEditModeMoveNext, GrapeCity.Win.Input.KeyActions.ExitEditModeMovePrev})
        Me.txtNogyoKazei2KajiA.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei2KajiA.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei2KajiA.TabIndex = 5
        Me.txtNogyoKazei2KajiA.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei2KajiA.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNogyoKazei2KajiA.Value = Nothing
        'lblNogyoKazei6x2
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei6x2.Appearance = Appearance85
        Me.lblNogyoKazei6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei6x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei6x2.Location = New System.Drawing.Point(152, 352)
        Me.lblNogyoKazei6x2.Name = "lblNogyoKazei6x2"
        Me.lblNogyoKazei6x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei6x2.TabIndex = 943
        Me.lblNogyoKazei6x2.Text = "⑥"
        'lblNogyoKazei5x2
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei5x2.Appearance = Appearance86
        Me.lblNogyoKazei5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei5x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei5x2.Location = New System.Drawing.Point(152, 311)
        Me.lblNogyoKazei5x2.Name = "lblNogyoKazei5x2"
        Me.lblNogyoKazei5x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei5x2.TabIndex = 942
        Me.lblNogyoKazei5x2.Text = "⑤"
        'lblNogyoKazei4x2
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei4x2.Appearance = Appearance87
        Me.lblNogyoKazei4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei4x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei4x2.Location = New System.Drawing.Point(152, 270)
        Me.lblNogyoKazei4x2.Name = "lblNogyoKazei4x2"
        Me.lblNogyoKazei4x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei4x2.TabIndex = 941
        Me.lblNogyoKazei4x2.Text = "④"
        'lblNogyoKazei3x2
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei3x2.Appearance = Appearance88
        Me.lblNogyoKazei3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei3x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei3x2.Location = New System.Drawing.Point(152, 188)
        Me.lblNogyoKazei3x2.Name = "lblNogyoKazei3x2"
        Me.lblNogyoKazei3x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei3x2.TabIndex = 940
        Me.lblNogyoKazei3x2.Text = "③"
        'lblNogyoKazei5x1
        Appearance89.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei5x1.Appearance = Appearance89
        Me.lblNogyoKazei5x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei5x1.JustifyFull = True
        Me.lblNogyoKazei5x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei5x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei5x1.Location = New System.Drawing.Point(112, 311)
        Me.lblNogyoKazei5x1.Name = "lblNogyoKazei5x1"
        Me.lblNogyoKazei5x1.Size = New System.Drawing.Size(39, 40)
        Me.lblNogyoKazei5x1.TabIndex = 938
        Me.lblNogyoKazei5x1.Text = "期首"
        'lblNogyoKazei7x1
        Appearance90.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei7x1.Appearance = Appearance90
        Me.lblNogyoKazei7x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei7x1.JustifyPaddingLeft = 2
        Me.lblNogyoKazei7x1.JustifyPaddingRight = 2
        Me.lblNogyoKazei7x1.Location = New System.Drawing.Point(28, 393)
        Me.lblNogyoKazei7x1.Name = "lblNogyoKazei7x1"
        Me.lblNogyoKazei7x1.Size = New System.Drawing.Size(123, 40)
        Me.lblNogyoKazei7x1.TabIndex = 937
        Me.lblNogyoKazei7x1.Text = "計"
        'JalnorexLine18
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTopHalf
        Me.JalnorexLine18.Location = New System.Drawing.Point(111, 351)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(778, 1)
        Me.JalnorexLine18.TabIndex = 934
        Me.JalnorexLine18.TabStop = False
        'JalnorexLine17
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTopHalf
        Me.JalnorexLine17.Location = New System.Drawing.Point(27, 392)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine17.TabIndex = 933
        Me.JalnorexLine17.TabStop = False
        'JalnorexLine4
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTopHalf
        Me.JalnorexLine4.Location = New System.Drawing.Point(27, 310)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine4.TabIndex = 932
        Me.JalnorexLine4.TabStop = False
        'JalnorexLine3
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTopHalf
        Me.JalnorexLine3.Location = New System.Drawing.Point(27, 228)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine3.TabIndex = 931
        Me.JalnorexLine3.TabStop = False
        'JalnorexLine2
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTopHalf
        Me.JalnorexLine2.Location = New System.Drawing.Point(27, 146)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(861, 1)
        Me.JalnorexLine2.TabIndex = 930
        Me.JalnorexLine2.TabStop = False
        'lblEx1
        Appearance91.TextHAlignAsString = "Right"
        Appearance91.TextVAlignAsString = "Bottom"
        Me.lblEx1.Appearance = Appearance91
        Me.lblEx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx1.Location = New System.Drawing.Point(746, 2)
        Me.lblEx1.Name = "lblEx1"
        Me.lblEx1.Size = New System.Drawing.Size(142, 16)
        Me.lblEx1.TabIndex = 929
        Me.lblEx1.Text = "Ｅ"
        'lblEx2
        Appearance92.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Bottom"
        Me.lblEx2.Appearance = Appearance92
        Me.lblEx2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx2.JustifyFull = True
        Me.lblEx2.JustifyPaddingLeft = 32
        Me.lblEx2.JustifyPaddingRight = 32
        Me.lblEx2.Location = New System.Drawing.Point(746, 18)
        Me.lblEx2.Name = "lblEx2"
        Me.lblEx2.Size = New System.Drawing.Size(142, 23)
        Me.lblEx2.TabIndex = 927
        Me.lblEx2.Text = "うち税率6.3％"
        'lblDx2
        Appearance93.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Bottom"
        Me.lblDx2.Appearance = Appearance93
        Me.lblDx2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx2.JustifyFull = True
        Me.lblDx2.JustifyPaddingLeft = 35
        Me.lblDx2.JustifyPaddingRight = 35
        Me.lblDx2.Location = New System.Drawing.Point(603, 18)
        Me.lblDx2.Name = "lblDx2"
        Me.lblDx2.Size = New System.Drawing.Size(142, 23)
        Me.lblDx2.TabIndex = 925
        Me.lblDx2.Text = "うち税率４％"
        'lblDx1
        Appearance94.TextHAlignAsString = "Right"
        Appearance94.TextVAlignAsString = "Bottom"
        Me.lblDx1.Appearance = Appearance94
        Me.lblDx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx1.Location = New System.Drawing.Point(603, 2)
        Me.lblDx1.Name = "lblDx1"
        Me.lblDx1.Size = New System.Drawing.Size(142, 16)
        Me.lblDx1.TabIndex = 924
        Me.lblDx1.Text = "Ｄ"
        'lblCx1
        Appearance95.TextHAlignAsString = "Left"
        Appearance95.TextVAlignAsString = "Bottom"
        Me.lblCx1.Appearance = Appearance95
        Me.lblCx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblCx1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx1.JustifyFull = True
        Me.lblCx1.JustifyPaddingLeft = 5
        Me.lblCx1.JustifyPaddingRight = 60
        Me.lblCx1.Location = New System.Drawing.Point(460, 2)
        Me.lblCx1.Name = "lblCx1"
        Me.lblCx1.Size = New System.Drawing.Size(142, 16)
        Me.lblCx1.TabIndex = 922
        Me.lblCx1.Text = "Ｃ（Ａ－Ｂ）"
        'lblBx3
        Appearance96.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblBx3.Appearance = Appearance96
        Me.lblBx3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx3.JustifyFull = True
        Me.lblBx3.JustifyPaddingLeft = 33
        Me.lblBx3.JustifyPaddingRight = 33
        Me.lblBx3.Location = New System.Drawing.Point(317, 33)
        Me.lblBx3.Name = "lblBx3"
        Me.lblBx3.Size = New System.Drawing.Size(142, 15)
        Me.lblBx3.TabIndex = 920
        Me.lblBx3.Text = "税取引にな"
        'lblBx2
        Appearance97.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblBx2.Appearance = Appearance97
        Me.lblBx2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx2.JustifyFull = True
        Me.lblBx2.JustifyPaddingLeft = 33
        Me.lblBx2.JustifyPaddingRight = 33
        Me.lblBx2.Location = New System.Drawing.Point(317, 18)
        Me.lblBx2.Name = "lblBx2"
        Me.lblBx2.Size = New System.Drawing.Size(142, 15)
        Me.lblBx2.TabIndex = 919
        Me.lblBx2.Text = "Ａのうち課"
        'lblBx1
        Appearance98.TextHAlignAsString = "Right"
        Appearance98.TextVAlignAsString = "Bottom"
        Me.lblBx1.Appearance = Appearance98
        Me.lblBx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBx1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx1.Location = New System.Drawing.Point(317, 2)
        Me.lblBx1.Name = "lblBx1"
        Me.lblBx1.Size = New System.Drawing.Size(142, 16)
        Me.lblBx1.TabIndex = 918
        Me.lblBx1.Text = "Ｂ"
        'lblAx1
        Appearance99.TextHAlignAsString = "Right"
        Appearance99.TextVAlignAsString = "Bottom"
        Me.lblAx1.Appearance = Appearance99
        Me.lblAx1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblAx1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAx1.Location = New System.Drawing.Point(174, 2)
        Me.lblAx1.Name = "lblAx1"
        Me.lblAx1.Size = New System.Drawing.Size(142, 16)
        Me.lblAx1.TabIndex = 917
        Me.lblAx1.Text = "Ａ"
        'lblKamoku
        Appearance100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = Appearance100
        Me.lblKamoku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.JustifyFull = True
        Me.lblKamoku.JustifyPaddingLeft = 50
        Me.lblKamoku.JustifyPaddingRight = 50
        Me.lblKamoku.Location = New System.Drawing.Point(2, 2)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(171, 62)
        Me.lblKamoku.TabIndex = 901
        Me.lblKamoku.Text = "科目"
        'lblYen5
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = Appearance101
        Me.lblYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(871, 67)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(16, 15)
        Me.lblYen5.TabIndex = 915
        Me.lblYen5.Text = "円"
        'lblYen4
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance102
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(728, 67)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 15)
        Me.lblYen4.TabIndex = 914
        Me.lblYen4.Text = "円"
        'lblYen3
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance103
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(585, 67)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 913
        Me.lblYen3.Text = "円"
        'lblYen2
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance104
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(442, 67)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 912
        Me.lblYen2.Text = "円"
        'lblYen1
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance105
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(298, 67)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
        Me.lblYen1.TabIndex = 911
        Me.lblYen1.Text = "円"
        'JalnorexLine15
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine15.Location = New System.Drawing.Point(745, 0)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 1625)
        Me.JalnorexLine15.TabIndex = 904
        Me.JalnorexLine15.TabStop = False
        'JalnorexLine14
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine14.Location = New System.Drawing.Point(602, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 1625)
        Me.JalnorexLine14.TabIndex = 903
        Me.JalnorexLine14.TabStop = False
        'JalnorexLine13
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(459, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 1625)
        Me.JalnorexLine13.TabIndex = 902
        Me.JalnorexLine13.TabStop = False
        'JalnorexLine12
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine12.Location = New System.Drawing.Point(27, 64)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 370)
        Me.JalnorexLine12.TabIndex = 899
        Me.JalnorexLine12.TabStop = False
        'lblshunyuKingaku
        Me.lblshunyuKingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblshunyuKingaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblshunyuKingaku.IsVertical = True
        Me.lblshunyuKingaku.Location = New System.Drawing.Point(7, 68)
        Me.lblshunyuKingaku.Name = "lblshunyuKingaku"
        Me.lblshunyuKingaku.Size = New System.Drawing.Size(15, 363)
        Me.lblshunyuKingaku.TabIndex = 898
        Me.lblshunyuKingaku.TabStop = False
        Me.lblshunyuKingaku.Text = "収　　　　入　　　　金　　　　額"
        Me.lblshunyuKingaku.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'JalnorexLine11
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine11.Location = New System.Drawing.Point(316, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 1625)
        Me.JalnorexLine11.TabIndex = 76
        Me.JalnorexLine11.TabStop = False
        'lblNogyoKazei1x2
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblNogyoKazei1x2.Appearance = Appearance106
        Me.lblNogyoKazei1x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNogyoKazei1x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKazei1x2.Location = New System.Drawing.Point(152, 66)
        Me.lblNogyoKazei1x2.Name = "lblNogyoKazei1x2"
        Me.lblNogyoKazei1x2.Size = New System.Drawing.Size(21, 40)
        Me.lblNogyoKazei1x2.TabIndex = 73
        Me.lblNogyoKazei1x2.Text = "①"
        'JalnorexLine8
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTopHalf
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 1624)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(888, 2)
        Me.JalnorexLine8.TabIndex = 71
        Me.JalnorexLine8.TabStop = False
        'JalnorexLine7
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(888, 2)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 1623)
        Me.JalnorexLine7.TabIndex = 70
        Me.JalnorexLine7.TabStop = False
        'JalnorexLine6
        Me.JalnorexLine6.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 1626)
        Me.JalnorexLine6.TabIndex = 69
        Me.JalnorexLine6.TabStop = False
        'JalnorexLine5
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftTopHalf
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(890, 2)
        Me.JalnorexLine5.TabIndex = 68
        Me.JalnorexLine5.TabStop = False
        'JalnorexLine9
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine9.Location = New System.Drawing.Point(151, 64)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 1561)
        Me.JalnorexLine9.TabIndex = 72
        Me.JalnorexLine9.TabStop = False
        'JalnorexLine10
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(173, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 1625)
        Me.JalnorexLine10.TabIndex = 74
        Me.JalnorexLine10.TabStop = False
        'JalnorexLine85
        Me.JalnorexLine85.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine85.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.FillLine
        Me.JalnorexLine85.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(888, 1624)
        Me.JalnorexLine85.TabIndex = 67
        Me.JalnorexLine85.TabStop = False
        'uclFixGuide
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
    End Sub

End Class
