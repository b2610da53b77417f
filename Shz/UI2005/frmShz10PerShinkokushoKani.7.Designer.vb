Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz10PerShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKazeiUriage4Kingaku
        '
        Me.txtKazeiUriage4Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage4Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage4Kingaku.Name = "txtKazeiUriage4Kingaku"
        Me.txtKazeiUriage4Kingaku.ReadOnly = True
        Me.txtKazeiUriage4Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage4Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage4Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage4Kingaku.TabIndex = 13
        Me.txtKazeiUriage4Kingaku.Value = Nothing
        '
        'lblSenYen4
        '
        Appearance116.BorderColor = System.Drawing.Color.Black
        Appearance116.TextHAlignAsString = "Right"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblSenYen4.Appearance = Appearance116
        Me.lblSenYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen4.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblSenYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen4.JustifyPaddingLeft = 10
        Me.lblSenYen4.JustifyPaddingRight = 10
        Me.lblSenYen4.Location = New System.Drawing.Point(96, 249)
        Me.lblSenYen4.Name = "lblSenYen4"
        Me.lblSenYen4.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen4.TabIndex = 1420
        Me.lblSenYen4.Text = "千円"
        '
        'txtKazeiUriage3Kingaku
        '
        Me.txtKazeiUriage3Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage3Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage3Kingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriage3Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage3Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage3Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage3Kingaku.Location = New System.Drawing.Point(103, 227)
        Me.txtKazeiUriage3Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage3Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage3Kingaku.Name = "txtKazeiUriage3Kingaku"
        Me.txtKazeiUriage3Kingaku.ReadOnly = True
        Me.txtKazeiUriage3Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage3Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage3Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage3Kingaku.TabIndex = 12
        Me.txtKazeiUriage3Kingaku.Value = Nothing
        '
        'lblSenYen3
        '
        Appearance89.BorderColor = System.Drawing.Color.Black
        Appearance89.TextHAlignAsString = "Right"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblSenYen3.Appearance = Appearance89
        Me.lblSenYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen3.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblSenYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen3.JustifyPaddingLeft = 10
        Me.lblSenYen3.JustifyPaddingRight = 10
        Me.lblSenYen3.Location = New System.Drawing.Point(96, 225)
        Me.lblSenYen3.Name = "lblSenYen3"
        Me.lblSenYen3.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen3.TabIndex = 1419
        Me.lblSenYen3.Text = "千円"
        '
        'txtKazeiUriage2Kingaku
        '
        Me.txtKazeiUriage2Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage2Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage2Kingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriage2Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage2Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage2Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage2Kingaku.Location = New System.Drawing.Point(103, 203)
        Me.txtKazeiUriage2Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage2Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage2Kingaku.Name = "txtKazeiUriage2Kingaku"
        Me.txtKazeiUriage2Kingaku.ReadOnly = True
        Me.txtKazeiUriage2Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage2Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage2Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage2Kingaku.TabIndex = 11
        Me.txtKazeiUriage2Kingaku.Value = Nothing
        '
        'lblSenYen2
        '
        Appearance90.BorderColor = System.Drawing.Color.Black
        Appearance90.TextHAlignAsString = "Right"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblSenYen2.Appearance = Appearance90
        Me.lblSenYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen2.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblSenYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen2.JustifyPaddingLeft = 10
        Me.lblSenYen2.JustifyPaddingRight = 10
        Me.lblSenYen2.Location = New System.Drawing.Point(96, 201)
        Me.lblSenYen2.Name = "lblSenYen2"
        Me.lblSenYen2.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen2.TabIndex = 1418
        Me.lblSenYen2.Text = "千円"
        '
        'txtKazeiUriage6Kingaku
        '
        Me.txtKazeiUriage6Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage6Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage6Kingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriage6Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage6Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage6Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage6Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage6Kingaku.Location = New System.Drawing.Point(103, 299)
        Me.txtKazeiUriage6Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage6Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage6Kingaku.Name = "txtKazeiUriage6Kingaku"
        Me.txtKazeiUriage6Kingaku.ReadOnly = True
        Me.txtKazeiUriage6Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage6Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage6Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage6Kingaku.TabIndex = 15
        Me.txtKazeiUriage6Kingaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKazeiUriage6Kingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriage6Kingaku.Value = Nothing
        '
        'lblSenYen6
        '
        Appearance91.BorderColor = System.Drawing.Color.Black
        Appearance91.TextHAlignAsString = "Right"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblSenYen6.Appearance = Appearance91
        Me.lblSenYen6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen6.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblSenYen6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen6.JustifyPaddingLeft = 10
        Me.lblSenYen6.JustifyPaddingRight = 10
        Me.lblSenYen6.Location = New System.Drawing.Point(96, 297)
        Me.lblSenYen6.Name = "lblSenYen6"
        Me.lblSenYen6.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen6.TabIndex = 1417
        Me.lblSenYen6.Text = "千円"
        '
        'txtKazeiUriage1Kingaku
        '
        Me.txtKazeiUriage1Kingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage1Kingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage1Kingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriage1Kingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage1Kingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage1Kingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiUriage1Kingaku.Location = New System.Drawing.Point(103, 179)
        Me.txtKazeiUriage1Kingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiUriage1Kingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiUriage1Kingaku.Name = "txtKazeiUriage1Kingaku"
        Me.txtKazeiUriage1Kingaku.ReadOnly = True
        Me.txtKazeiUriage1Kingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage1Kingaku.Size = New System.Drawing.Size(125, 21)
        Me.txtKazeiUriage1Kingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage1Kingaku.TabIndex = 10
        Me.txtKazeiUriage1Kingaku.Value = Nothing
        '
        'lblSenYen1
        '
        Appearance92.BorderColor = System.Drawing.Color.Black
        Appearance92.TextHAlignAsString = "Right"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblSenYen1.Appearance = Appearance92
        Me.lblSenYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSenYen1.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblSenYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenYen1.JustifyPaddingLeft = 10
        Me.lblSenYen1.JustifyPaddingRight = 10
        Me.lblSenYen1.Location = New System.Drawing.Point(96, 177)
        Me.lblSenYen1.Name = "lblSenYen1"
        Me.lblSenYen1.Size = New System.Drawing.Size(164, 25)
        Me.lblSenYen1.TabIndex = 1416
        Me.lblSenYen1.Text = "千円"
        '
        'txtKozaBango
        '
        Me.txtKozaBango.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtKozaBango.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKozaBango.Format = "9"
        Me.txtKozaBango.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKozaBango.Location = New System.Drawing.Point(217, 566)
        Me.txtKozaBango.MaxLength = 10
        Me.txtKozaBango.Name = "txtKozaBango"
        Me.txtKozaBango.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKozaBango.Size = New System.Drawing.Size(86, 21)
        Me.txtKozaBango.TabIndex = 29
        Me.txtKozaBango.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine65.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(252, 322)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine65.TabIndex = 1404
        Me.JalnorexLine65.TabStop = False
        '
        'lblKampuKinyu2
        '
        Appearance93.BorderColor = System.Drawing.Color.Black
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu2.Appearance = Appearance93
        Me.lblKampuKinyu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu2.JustifyPaddingLeft = 10
        Me.lblKampuKinyu2.JustifyPaddingRight = 10
        Me.lblKampuKinyu2.Location = New System.Drawing.Point(19, 522)
        Me.lblKampuKinyu2.Name = "lblKampuKinyu2"
        Me.lblKampuKinyu2.Size = New System.Drawing.Size(12, 101)
        Me.lblKampuKinyu2.TabIndex = 1400
        Me.lblKampuKinyu2.Text = "する金融機関等"
        '
        'lblKampuKinyu1
        '
        Appearance94.BorderColor = System.Drawing.Color.Black
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu1.Appearance = Appearance94
        Me.lblKampuKinyu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu1.JustifyPaddingLeft = 10
        Me.lblKampuKinyu1.JustifyPaddingRight = 10
        Me.lblKampuKinyu1.Location = New System.Drawing.Point(8, 522)
        Me.lblKampuKinyu1.Name = "lblKampuKinyu1"
        Me.lblKampuKinyu1.Size = New System.Drawing.Size(11, 112)
        Me.lblKampuKinyu1.TabIndex = 1266
        Me.lblKampuKinyu1.Text = "還付を受けようと"
        '
        'lblKampuKinyu3
        '
        Appearance95.BorderColor = System.Drawing.Color.Black
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblKampuKinyu3.Appearance = Appearance95
        Me.lblKampuKinyu3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuKinyu3.BorderStyleInner = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblKampuKinyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyu3.Location = New System.Drawing.Point(5, 511)
        Me.lblKampuKinyu3.Name = "lblKampuKinyu3"
        Me.lblKampuKinyu3.Size = New System.Drawing.Size(26, 136)
        Me.lblKampuKinyu3.TabIndex = 1402
        '
        'txtYubinkyokuName
        '
        Me.txtYubinkyokuName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYubinkyokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYubinkyokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYubinkyokuName.Location = New System.Drawing.Point(149, 623)
        Me.txtYubinkyokuName.MaxLength = 24
        Me.txtYubinkyokuName.Name = "txtYubinkyokuName"
        Me.txtYubinkyokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYubinkyokuName.Size = New System.Drawing.Size(198, 21)
        Me.txtYubinkyokuName.TabIndex = 32
        Me.txtYubinkyokuName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblYubinkyokuName2
        '
        Appearance117.BorderColor = System.Drawing.Color.Black
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblYubinkyokuName2.Appearance = Appearance117
        Me.lblYubinkyokuName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYubinkyokuName2.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblYubinkyokuName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinkyokuName2.JustifyPaddingLeft = 5
        Me.lblYubinkyokuName2.JustifyPaddingRight = 5
        Me.lblYubinkyokuName2.Location = New System.Drawing.Point(146, 619)
        Me.lblYubinkyokuName2.Name = "lblYubinkyokuName2"
        Me.lblYubinkyokuName2.Size = New System.Drawing.Size(204, 28)
        Me.lblYubinkyokuName2.TabIndex = 1401
        '
        'txtYokinNo2
        '
        Me.txtYokinNo2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo2.Format = "aA9"
        Me.txtYokinNo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo2.Location = New System.Drawing.Point(250, 595)
        Me.txtYokinNo2.MaxLength = 8
        Me.txtYokinNo2.Name = "txtYokinNo2"
        Me.txtYokinNo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokinNo2.Size = New System.Drawing.Size(70, 21)
        Me.txtYokinNo2.TabIndex = 31
        Me.txtYokinNo2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtYokinNo1
        '
        Me.txtYokinNo1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtYokinNo1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokinNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokinNo1.Format = "aA9"
        Me.txtYokinNo1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYokinNo1.Location = New System.Drawing.Point(173, 595)
        Me.txtYokinNo1.MaxLength = 5
        Me.txtYokinNo1.Name = "txtYokinNo1"
        Me.txtYokinNo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokinNo1.Size = New System.Drawing.Size(45, 21)
        Me.txtYokinNo1.TabIndex = 30
        Me.txtYokinNo1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine60.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(318, 322)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine60.TabIndex = 1395
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(282, 322)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine59.TabIndex = 1394
        Me.JalnorexLine59.TabStop = False
        '
        'lblHaifun
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Bottom"
        Me.lblHaifun.Appearance = Appearance96
        Me.lblHaifun.AutoSize = True
        Me.lblHaifun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHaifun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifun.Location = New System.Drawing.Point(222, 597)
        Me.lblHaifun.Name = "lblHaifun"
        Me.lblHaifun.Size = New System.Drawing.Size(21, 17)
        Me.lblHaifun.TabIndex = 1389
        Me.lblHaifun.Text = "－"
        '
        'lblKojiShinkoKijun2
        '
        Appearance97.BorderColor = System.Drawing.Color.Black
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblKojiShinkoKijun2.Appearance = Appearance97
        Me.lblKojiShinkoKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojiShinkoKijun2.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblKojiShinkoKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojiShinkoKijun2.Location = New System.Drawing.Point(216, 61)
        Me.lblKojiShinkoKijun2.Name = "lblKojiShinkoKijun2"
        Me.lblKojiShinkoKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKojiShinkoKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblKojiShinkoKijun2.TabIndex = 1371
        '
        'lblNobebaraiKijun2
        '
        Appearance98.BorderColor = System.Drawing.Color.Black
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblNobebaraiKijun2.Appearance = Appearance98
        Me.lblNobebaraiKijun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNobebaraiKijun2.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblNobebaraiKijun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNobebaraiKijun2.Location = New System.Drawing.Point(216, 32)
        Me.lblNobebaraiKijun2.Name = "lblNobebaraiKijun2"
        Me.lblNobebaraiKijun2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNobebaraiKijun2.Size = New System.Drawing.Size(134, 30)
        Me.lblNobebaraiKijun2.TabIndex = 1370
        '
        'lblTokureitekiyo1
        '
        Appearance99.BorderColor = System.Drawing.Color.Black
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblTokureitekiyo1.Appearance = Appearance99
        Me.lblTokureitekiyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureitekiyo1.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblTokureitekiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureitekiyo1.JustifyFull = True
        Me.lblTokureitekiyo1.JustifyPaddingLeft = 10
        Me.lblTokureitekiyo1.JustifyPaddingRight = 10
        Me.lblTokureitekiyo1.Location = New System.Drawing.Point(30, 321)
        Me.lblTokureitekiyo1.Name = "lblTokureitekiyo1"
        Me.lblTokureitekiyo1.Size = New System.Drawing.Size(187, 30)
        Me.lblTokureitekiyo1.TabIndex = 1334
        Me.lblTokureitekiyo1.Text = "特例計算適用(令57③)"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BackSlash
        Me.JalnorexLine48.Location = New System.Drawing.Point(259, 297)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine48.TabIndex = 1333
        Me.JalnorexLine48.TabStop = False
        '
        'lblBango36
        '
        Appearance100.BorderColor = System.Drawing.Color.Black
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblBango36.Appearance = Appearance100
        Me.lblBango36.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango36.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblBango36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango36.Location = New System.Drawing.Point(349, 297)
        Me.lblBango36.Name = "lblBango36"
        Me.lblBango36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango36.Size = New System.Drawing.Size(25, 25)
        Me.lblBango36.TabIndex = 1332
        Me.lblBango36.Text = "43"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BackSlash
        Me.JalnorexLine47.Location = New System.Drawing.Point(259, 297)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(91, 25)
        Me.JalnorexLine47.TabIndex = 1331
        Me.JalnorexLine47.TabStop = False
        '
        'lblKazeiUriage6Kingaku
        '
        Appearance101.BorderColor = System.Drawing.Color.Black
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage6Kingaku.Appearance = Appearance101
        Me.lblKazeiUriage6Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage6Kingaku.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
        Me.lblKazeiUriage6Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriage6Kingaku.Location = New System.Drawing.Point(51, 297)
        Me.lblKazeiUriage6Kingaku.Name = "lblKazeiUriage6Kingaku"
        Me.lblKazeiUriage6Kingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKazeiUriage6Kingaku.Size = New System.Drawing.Size(46, 25)
        Me.lblKazeiUriage6Kingaku.TabIndex = 1328
        Me.lblKazeiUriage6Kingaku.Text = "第6種"
        '
        'txtKazeiUriage5Rate
        '
        Me.txtKazeiUriage5Rate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiUriage5Rate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Rate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriage5Rate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage5Rate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Rate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriage5Rate.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtKazeiUriage5Rate.Location = New System.Drawing.Point(277, 275)
        Me.txtKazeiUriage5Rate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtKazeiUriage5Rate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriage5Rate.Name = "txtKazeiUriage5Rate"
        Me.txtKazeiUriage5Rate.ReadOnly = True
        Me.txtKazeiUriage5Rate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriage5Rate.Size = New System.Drawing.Size(56, 21)
        Me.txtKazeiUriage5Rate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriage5Rate.TabIndex = 20
        Me.txtKazeiUriage5Rate.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKazeiUriage5Rate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiUriage5Rate.Value = Nothing
        '
        'lblBango35
        '
        Appearance102.BorderColor = System.Drawing.Color.Black
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblBango35.Appearance = Appearance102
        Me.lblBango35.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango35.BorderStyleOuter = CType(4, Infragistics.Win.UIElementBorderStyle)
    End Sub

End Class
