Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

    '''<summary>
    '''デザイナサポートに必要なメソッドです。コード エディタで
    '''内容を変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine15.Location = New System.Drawing.Point(208, 490)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine15.TabIndex = 1285
        Me.JalnorexLine15.TabStop = False
        '
        'lblSasihikizeigaku2
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSasihikizeigaku2.Appearance = Appearance1
        Me.lblSasihikizeigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikizeigaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSasihikizeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikizeigaku2.JustifyPaddingLeft = 5
        Me.lblSasihikizeigaku2.JustifyPaddingRight = 5
        Me.lblSasihikizeigaku2.Location = New System.Drawing.Point(79, 519)
        Me.lblSasihikizeigaku2.Name = "lblSasihikizeigaku2"
        Me.lblSasihikizeigaku2.Size = New System.Drawing.Size(106, 30)
        Me.lblSasihikizeigaku2.TabIndex = 1281
        Me.lblSasihikizeigaku2.Text = "差　引　税　額　　　　(⑨)"
        '
        'lblKojofusokukanpuzeigaku2
        '
        Appearance70.BorderColor = System.Drawing.Color.Black
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblKojofusokukanpuzeigaku2.Appearance = Appearance70
        Me.lblKojofusokukanpuzeigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojofusokukanpuzeigaku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojofusokukanpuzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojofusokukanpuzeigaku2.JustifyPaddingLeft = 5
        Me.lblKojofusokukanpuzeigaku2.JustifyPaddingRight = 5
        Me.lblKojofusokukanpuzeigaku2.Location = New System.Drawing.Point(79, 490)
        Me.lblKojofusokukanpuzeigaku2.Name = "lblKojofusokukanpuzeigaku2"
        Me.lblKojofusokukanpuzeigaku2.Size = New System.Drawing.Size(106, 30)
        Me.lblKojofusokukanpuzeigaku2.TabIndex = 1280
        Me.lblKojofusokukanpuzeigaku2.Text = "控除不足還付税額　　　　　(⑧)"
        '
        'lblTihoShohizeiKazeihyojun
        '
        Appearance71.BorderColor = System.Drawing.Color.Black
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblTihoShohizeiKazeihyojun.Appearance = Appearance71
        Me.lblTihoShohizeiKazeihyojun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTihoShohizeiKazeihyojun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTihoShohizeiKazeihyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTihoShohizeiKazeihyojun.JustifyPaddingLeft = 5
        Me.lblTihoShohizeiKazeihyojun.JustifyPaddingRight = 5
        Me.lblTihoShohizeiKazeihyojun.Location = New System.Drawing.Point(5, 490)
        Me.lblTihoShohizeiKazeihyojun.Name = "lblTihoShohizeiKazeihyojun"
        Me.lblTihoShohizeiKazeihyojun.Size = New System.Drawing.Size(75, 59)
        Me.lblTihoShohizeiKazeihyojun.TabIndex = 1279
        Me.lblTihoShohizeiKazeihyojun.Text = "地方消費税の課税標準となる消費税　　　額"
        '
        'lblTihoSyohizeiKeisan
        '
        Appearance72.BorderColor = System.Drawing.Color.Black
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblTihoSyohizeiKeisan.Appearance = Appearance72
        Me.lblTihoSyohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTihoSyohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTihoSyohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTihoSyohizeiKeisan.JustifyFull = True
        Me.lblTihoSyohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblTihoSyohizeiKeisan.JustifyPaddingRight = 20
        Me.lblTihoSyohizeiKeisan.Location = New System.Drawing.Point(5, 466)
        Me.lblTihoSyohizeiKeisan.Name = "lblTihoSyohizeiKeisan"
        Me.lblTihoSyohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblTihoSyohizeiKeisan.TabIndex = 1278
        Me.lblTihoSyohizeiKeisan.Text = "この申告書による地方消費税の税額の計算"
        '
        'txtSisanJoto
        '
        Me.txtSisanJoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSisanJoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSisanJoto.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSisanJoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSisanJoto.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSisanJoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSisanJoto.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSisanJoto.Location = New System.Drawing.Point(216, 442)
        Me.txtSisanJoto.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtSisanJoto.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSisanJoto.Name = "txtSisanJoto"
        Me.txtSisanJoto.ReadOnly = True
        Me.txtSisanJoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSisanJoto.Size = New System.Drawing.Size(160, 21)
        Me.txtSisanJoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSisanJoto.TabIndex = 15
        Me.txtSisanJoto.Value = Nothing
        '
        'lblBango15
        '
        Appearance73.BorderColor = System.Drawing.Color.Black
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblBango15.Appearance = Appearance73
        Me.lblBango15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango15.Location = New System.Drawing.Point(384, 437)
        Me.lblBango15.Name = "lblBango15"
        Me.lblBango15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango15.Size = New System.Drawing.Size(25, 30)
        Me.lblBango15.TabIndex = 1275
        Me.lblBango15.Text = "22"
        '
        'lblNo16
        '
        Appearance74.BorderColor = System.Drawing.Color.Black
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblNo16.Appearance = Appearance74
        Me.lblNo16.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.Location = New System.Drawing.Point(184, 437)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo16.Size = New System.Drawing.Size(25, 30)
        Me.lblNo16.TabIndex = 1274
        Me.lblNo16.Text = "⑯"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine14.Location = New System.Drawing.Point(208, 437)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine14.TabIndex = 1277
        Me.JalnorexLine14.TabStop = False
        '
        'txtKazeiSisanJoto
        '
        Me.txtKazeiSisanJoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiSisanJoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiSisanJoto.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiSisanJoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiSisanJoto.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiSisanJoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiSisanJoto.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiSisanJoto.Location = New System.Drawing.Point(216, 413)
        Me.txtKazeiSisanJoto.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiSisanJoto.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKazeiSisanJoto.Name = "txtKazeiSisanJoto"
        Me.txtKazeiSisanJoto.ReadOnly = True
        Me.txtKazeiSisanJoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiSisanJoto.Size = New System.Drawing.Size(160, 21)
        Me.txtKazeiSisanJoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiSisanJoto.TabIndex = 14
        Me.txtKazeiSisanJoto.Value = Nothing
        '
        'lblBango14
        '
        Appearance75.BorderColor = System.Drawing.Color.Black
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblBango14.Appearance = Appearance75
        Me.lblBango14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango14.Location = New System.Drawing.Point(384, 408)
        Me.lblBango14.Name = "lblBango14"
        Me.lblBango14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango14.Size = New System.Drawing.Size(25, 30)
        Me.lblBango14.TabIndex = 1271
        Me.lblBango14.Text = "21"
        '
        'lblNo15
        '
        Appearance76.BorderColor = System.Drawing.Color.Black
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblNo15.Appearance = Appearance76
        Me.lblNo15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo15.Location = New System.Drawing.Point(184, 408)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo15.Size = New System.Drawing.Size(25, 30)
        Me.lblNo15.TabIndex = 1270
        Me.lblNo15.Text = "⑮"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine13.Location = New System.Drawing.Point(208, 408)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(177, 30)
        Me.JalnorexLine13.TabIndex = 1273
        Me.JalnorexLine13.TabStop = False
        '
        'lblSisanJoto
        '
        Appearance77.BorderColor = System.Drawing.Color.Black
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblSisanJoto.Appearance = Appearance77
        Me.lblSisanJoto.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSisanJoto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSisanJoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSisanJoto.JustifyPaddingLeft = 5
        Me.lblSisanJoto.JustifyPaddingRight = 5
        Me.lblSisanJoto.Location = New System.Drawing.Point(79, 437)
        Me.lblSisanJoto.Name = "lblSisanJoto"
        Me.lblSisanJoto.Size = New System.Drawing.Size(106, 30)
        Me.lblSisanJoto.TabIndex = 1269
        Me.lblSisanJoto.Text = "資 産 の 譲 渡等 の対価 の額"
        '
        'lblKazeiSisanJoto
        '
        Appearance78.BorderColor = System.Drawing.Color.Black
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblKazeiSisanJoto.Appearance = Appearance78
        Me.lblKazeiSisanJoto.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiSisanJoto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiSisanJoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiSisanJoto.JustifyPaddingLeft = 5
        Me.lblKazeiSisanJoto.JustifyPaddingRight = 5
        Me.lblKazeiSisanJoto.Location = New System.Drawing.Point(79, 408)
        Me.lblKazeiSisanJoto.Name = "lblKazeiSisanJoto"
        Me.lblKazeiSisanJoto.Size = New System.Drawing.Size(106, 30)
        Me.lblKazeiSisanJoto.TabIndex = 1268
        Me.lblKazeiSisanJoto.Text = "課税資産の譲渡等の対価の額"
        '
        'lblKazeiuriageWariai1
        '
        Appearance79.BorderColor = System.Drawing.Color.Black
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblKazeiuriageWariai1.Appearance = Appearance79
        Me.lblKazeiuriageWariai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiuriageWariai1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiuriageWariai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiuriageWariai1.JustifyPaddingLeft = 5
        Me.lblKazeiuriageWariai1.JustifyPaddingRight = 5
        Me.lblKazeiuriageWariai1.Location = New System.Drawing.Point(5, 408)
        Me.lblKazeiuriageWariai1.Name = "lblKazeiuriageWariai1"
        Me.lblKazeiuriageWariai1.Size = New System.Drawing.Size(75, 59)
        Me.lblKazeiuriageWariai1.TabIndex = 1267
        Me.lblKazeiuriageWariai1.Text = "課税売上　割　　合"
        '
        'lblBango13
        '
        Appearance51.BorderColor = System.Drawing.Color.Black
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblBango13.Appearance = Appearance51
        Me.lblBango13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango13.Location = New System.Drawing.Point(384, 384)
        Me.lblBango13.Name = "lblBango13"
        Me.lblBango13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango13.Size = New System.Drawing.Size(25, 25)
        Me.lblBango13.TabIndex = 1264
        Me.lblBango13.Text = "20"
        '
        'lblNo14
        '
        Appearance52.BorderColor = System.Drawing.Color.Black
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblNo14.Appearance = Appearance52
        Me.lblNo14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.Location = New System.Drawing.Point(184, 384)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo14.Size = New System.Drawing.Size(25, 25)
        Me.lblNo14.TabIndex = 1263
        Me.lblNo14.Text = "⑭"
        '
        'lblSasihikinofuzeigaku
        '
        Appearance53.BorderColor = System.Drawing.Color.Black
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblSasihikinofuzeigaku.Appearance = Appearance53
        Me.lblSasihikinofuzeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikinofuzeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSasihikinofuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikinofuzeigaku.JustifyFull = True
        Me.lblSasihikinofuzeigaku.JustifyPaddingLeft = 5
        Me.lblSasihikinofuzeigaku.JustifyPaddingRight = 5
        Me.lblSasihikinofuzeigaku.Location = New System.Drawing.Point(79, 384)
        Me.lblSasihikinofuzeigaku.Name = "lblSasihikinofuzeigaku"
        Me.lblSasihikinofuzeigaku.Size = New System.Drawing.Size(106, 25)
        Me.lblSasihikinofuzeigaku.TabIndex = 1262
        Me.lblSasihikinofuzeigaku.Text = "差引納付税額"
        '
        'lblKikakuteizeigaku
        '
        Appearance54.BorderColor = System.Drawing.Color.Black
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblKikakuteizeigaku.Appearance = Appearance54
        Me.lblKikakuteizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKikakuteizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKikakuteizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikakuteizeigaku.JustifyFull = True
        Me.lblKikakuteizeigaku.JustifyPaddingLeft = 5
        Me.lblKikakuteizeigaku.JustifyPaddingRight = 5
        Me.lblKikakuteizeigaku.Location = New System.Drawing.Point(79, 360)
        Me.lblKikakuteizeigaku.Name = "lblKikakuteizeigaku"
        Me.lblKikakuteizeigaku.Size = New System.Drawing.Size(106, 25)
        Me.lblKikakuteizeigaku.TabIndex = 1261
        Me.lblKikakuteizeigaku.Text = "既確定税額"
        '
        'lblBango12
        '
        Appearance55.BorderColor = System.Drawing.Color.Black
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblBango12.Appearance = Appearance55
        Me.lblBango12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango12.Location = New System.Drawing.Point(384, 360)
        Me.lblBango12.Name = "lblBango12"
        Me.lblBango12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango12.Size = New System.Drawing.Size(25, 25)
        Me.lblBango12.TabIndex = 1259
        Me.lblBango12.Text = "19"
        '
        'txtKikakuteizeigaku
        '
        Me.txtKikakuteizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKikakuteizeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKikakuteizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKikakuteizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKikakuteizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKikakuteizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKikakuteizeigaku.Location = New System.Drawing.Point(216, 362)
        Me.txtKikakuteizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKikakuteizeigaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKikakuteizeigaku.Name = "txtKikakuteizeigaku"
        Me.txtKikakuteizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKikakuteizeigaku.Size = New System.Drawing.Size(160, 21)
        Me.txtKikakuteizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKikakuteizeigaku.TabIndex = 12
        Me.txtKikakuteizeigaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKikakuteizeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKikakuteizeigaku.Value = Nothing
        '
        'lblNo13
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblNo13.Appearance = Appearance8
        Me.lblNo13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(184, 360)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo13.Size = New System.Drawing.Size(25, 25)
        Me.lblNo13.TabIndex = 1257
        Me.lblNo13.Text = "⑬"
        '
        'lblShuseiSinkoku1
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShuseiSinkoku1.Appearance = Appearance9
        Me.lblShuseiSinkoku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuseiSinkoku1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuseiSinkoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiSinkoku1.JustifyPaddingLeft = 5
        Me.lblShuseiSinkoku1.JustifyPaddingRight = 5
        Me.lblShuseiSinkoku1.Location = New System.Drawing.Point(5, 360)
        Me.lblShuseiSinkoku1.Name = "lblShuseiSinkoku1"
        Me.lblShuseiSinkoku1.Size = New System.Drawing.Size(75, 49)
        Me.lblShuseiSinkoku1.TabIndex = 1256
        Me.lblShuseiSinkoku1.Text = "この申告書　が修正申告である場合"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine12.Location = New System.Drawing.Point(208, 360)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine12.TabIndex = 1260
        Me.JalnorexLine12.TabStop = False
        '
        'lblKeta
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKeta.Appearance = Appearance10
        Me.lblKeta.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeta.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeta.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeta.JustifyPaddingLeft = 10
        Me.lblKeta.JustifyPaddingRight = 10
        Me.lblKeta.Location = New System.Drawing.Point(208, 27)
        Me.lblKeta.Name = "lblKeta"
        Me.lblKeta.Size = New System.Drawing.Size(201, 16)
        Me.lblKeta.TabIndex = 904
        Me.lblKeta.Text = "　  十兆 千百十 億千百 十万千 百十一円"
        '
        'lblBango11
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblBango11.Appearance = Appearance11
        Me.lblBango11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango11.Location = New System.Drawing.Point(384, 331)
        Me.lblBango11.Name = "lblBango11"
        Me.lblBango11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango11.Size = New System.Drawing.Size(25, 30)
        Me.lblBango11.TabIndex = 1249
        Me.lblBango11.Text = "18"
        '
        'lblNo12
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblNo12.Appearance = Appearance12
        Me.lblNo12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(184, 331)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo12.Size = New System.Drawing.Size(25, 30)
        Me.lblNo12.TabIndex = 1247
        Me.lblNo12.Text = "⑫"
        '
        'lblTyukannofukanpuzeigaku
        '
        Appearance115.BorderColor = System.Drawing.Color.Black
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblTyukannofukanpuzeigaku.Appearance = Appearance115
        Me.lblTyukannofukanpuzeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTyukannofukanpuzeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTyukannofukanpuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukannofukanpuzeigaku.JustifyPaddingLeft = 10
        Me.lblTyukannofukanpuzeigaku.JustifyPaddingRight = 10
        Me.lblTyukannofukanpuzeigaku.Location = New System.Drawing.Point(5, 331)
        Me.lblTyukannofukanpuzeigaku.Name = "lblTyukannofukanpuzeigaku"
        Me.lblTyukannofukanpuzeigaku.Size = New System.Drawing.Size(180, 30)
        Me.lblTyukannofukanpuzeigaku.TabIndex = 1246
        Me.lblTyukannofukanpuzeigaku.Text = "中 間 納 付 還 付 税 額　　(⑩－⑨)"
        '
        'lblBango10
        '
        Appearance116.BorderColor = System.Drawing.Color.Black
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblBango10.Appearance = Appearance116
        Me.lblBango10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango10.Location = New System.Drawing.Point(384, 302)
        Me.lblBango10.Name = "lblBango10"
        Me.lblBango10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango10.Size = New System.Drawing.Size(25, 30)
        Me.lblBango10.TabIndex = 1244
        Me.lblBango10.Text = "17"
        '
        'lblNo11
        '
        Appearance117.BorderColor = System.Drawing.Color.Black
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblNo11.Appearance = Appearance117
        Me.lblNo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(184, 302)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo11.Size = New System.Drawing.Size(25, 30)
        Me.lblNo11.TabIndex = 1242
        Me.lblNo11.Text = "⑪"
        '
        'lblNofuzeigaku
        '
        Appearance118.BorderColor = System.Drawing.Color.Black
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblNofuzeigaku.Appearance = Appearance118
        Me.lblNofuzeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNofuzeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNofuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuzeigaku.JustifyPaddingLeft = 10
        Me.lblNofuzeigaku.JustifyPaddingRight = 10
        Me.lblNofuzeigaku.Location = New System.Drawing.Point(5, 302)
        Me.lblNofuzeigaku.Name = "lblNofuzeigaku"
        Me.lblNofuzeigaku.Size = New System.Drawing.Size(180, 30)
        Me.lblNofuzeigaku.TabIndex = 1241
        Me.lblNofuzeigaku.Text = "納　 　付　 　税　 　額　　(⑨－⑩)"
        '
        'lblBango9
        '
        Appearance1151.BorderColor = System.Drawing.Color.Black
        Appearance1151.TextHAlignAsString = "Center"
        Appearance1151.TextVAlignAsString = "Middle"
        Me.lblBango9.Appearance = Appearance1151
        Me.lblBango9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango9.Location = New System.Drawing.Point(384, 278)
        Me.lblBango9.Name = "lblBango9"
        Me.lblBango9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango9.Size = New System.Drawing.Size(25, 25)
        Me.lblBango9.TabIndex = 1229
        Me.lblBango9.Text = "16"
        '
        'lblNo10
        '
        Appearance119.BorderColor = System.Drawing.Color.Black
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = Appearance119
        Me.lblNo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(184, 278)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNo10.Size = New System.Drawing.Size(25, 25)
        Me.lblNo10.TabIndex = 1228
        Me.lblNo10.Text = "⑩"
        '
    End Sub

End Class
