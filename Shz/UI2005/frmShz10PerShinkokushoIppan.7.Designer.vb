Partial Class frmShz10PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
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
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblIppanKingaku12x1
        '
        Appearance70.BorderColor = System.Drawing.Color.Black
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku12x1.Appearance = Appearance70
        Me.lblIppanKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku12x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku12x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku12x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku12x1.Location = New System.Drawing.Point(5, 336)
        Me.lblIppanKingaku12x1.Name = "lblIppanKingaku12x1"
        Me.lblIppanKingaku12x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku12x1.TabIndex = 1246
        Me.lblIppanKingaku12x1.Text = "中 間 納 付 還 付 税 額　　(⑩－⑨)"
        '
        'lblBango10
        '
        Appearance71.BorderColor = System.Drawing.Color.Black
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblBango10.Appearance = Appearance71
        Me.lblBango10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango10.Location = New System.Drawing.Point(384, 306)
        Me.lblBango10.Name = "lblBango10"
        Me.lblBango10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango10.Size = New System.Drawing.Size(25, 31)
        Me.lblBango10.TabIndex = 1244
        Me.lblBango10.Text = "17"
        '
        'lblIppanKingaku11No
        '
        Appearance72.BorderColor = System.Drawing.Color.Black
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku11No.Appearance = Appearance72
        Me.lblIppanKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku11No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku11No.Location = New System.Drawing.Point(184, 306)
        Me.lblIppanKingaku11No.Name = "lblIppanKingaku11No"
        Me.lblIppanKingaku11No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku11No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku11No.TabIndex = 1242
        Me.lblIppanKingaku11No.Text = "⑪"
        '
        'lblIppanKingaku11x1
        '
        Appearance73.BorderColor = System.Drawing.Color.Black
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku11x1.Appearance = Appearance73
        Me.lblIppanKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku11x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku11x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku11x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku11x1.Location = New System.Drawing.Point(5, 306)
        Me.lblIppanKingaku11x1.Name = "lblIppanKingaku11x1"
        Me.lblIppanKingaku11x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku11x1.TabIndex = 1241
        Me.lblIppanKingaku11x1.Text = "納　 　付　 　税　 　額　　(⑨－⑩)"
        '
        'lblBango9
        '
        Appearance74.BorderColor = System.Drawing.Color.Black
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblBango9.Appearance = Appearance74
        Me.lblBango9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango9.Location = New System.Drawing.Point(384, 282)
        Me.lblBango9.Name = "lblBango9"
        Me.lblBango9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango9.Size = New System.Drawing.Size(25, 25)
        Me.lblBango9.TabIndex = 1229
        Me.lblBango9.Text = "16"
        '
        'lblIppanKingaku10No
        '
        Appearance75.BorderColor = System.Drawing.Color.Black
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku10No.Appearance = Appearance75
        Me.lblIppanKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku10No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku10No.Location = New System.Drawing.Point(184, 282)
        Me.lblIppanKingaku10No.Name = "lblIppanKingaku10No"
        Me.lblIppanKingaku10No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku10No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku10No.TabIndex = 1227
        Me.lblIppanKingaku10No.Text = "⑩"
        '
        'lblIppanKingaku10x1
        '
        Appearance76.BorderColor = System.Drawing.Color.Black
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku10x1.Appearance = Appearance76
        Me.lblIppanKingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku10x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku10x1.JustifyFull = True
        Me.lblIppanKingaku10x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku10x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku10x1.Location = New System.Drawing.Point(5, 282)
        Me.lblIppanKingaku10x1.Name = "lblIppanKingaku10x1"
        Me.lblIppanKingaku10x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku10x1.TabIndex = 1226
        Me.lblIppanKingaku10x1.Text = "中間納付税額"
        '
        'lblBango8
        '
        Appearance77.BorderColor = System.Drawing.Color.Black
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblBango8.Appearance = Appearance77
        Me.lblBango8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango8.Location = New System.Drawing.Point(384, 252)
        Me.lblBango8.Name = "lblBango8"
        Me.lblBango8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango8.Size = New System.Drawing.Size(25, 31)
        Me.lblBango8.TabIndex = 1225
        Me.lblBango8.Text = "15"
        '
        'lblIppanKingaku9No
        '
        Appearance78.BorderColor = System.Drawing.Color.Black
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku9No.Appearance = Appearance78
        Me.lblIppanKingaku9No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku9No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku9No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku9No.Location = New System.Drawing.Point(184, 252)
        Me.lblIppanKingaku9No.Name = "lblIppanKingaku9No"
        Me.lblIppanKingaku9No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku9No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku9No.TabIndex = 1222
        Me.lblIppanKingaku9No.Text = "⑨"
        '
        'lblIppanKingaku9x1
        '
        Appearance79.BorderColor = System.Drawing.Color.Black
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku9x1.Appearance = Appearance79
        Me.lblIppanKingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku9x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku9x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku9x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku9x1.Location = New System.Drawing.Point(5, 252)
        Me.lblIppanKingaku9x1.Name = "lblIppanKingaku9x1"
        Me.lblIppanKingaku9x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku9x1.TabIndex = 1221
        Me.lblIppanKingaku9x1.Text = "差　　 引　　 税 　　額　　(②＋③－⑦)"
        '
        'txtIppanKingaku4
        '
        Me.txtIppanKingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtIppanKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku4.Location = New System.Drawing.Point(216, 116)
        Me.txtIppanKingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, System.Int32.MinValue})
        Me.txtIppanKingaku4.Name = "txtIppanKingaku4"
        Me.txtIppanKingaku4.ReadOnly = True
        Me.txtIppanKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku4.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku4.TabIndex = 3
        Me.txtIppanKingaku4.Value = Nothing
        '
        'txtIppanKingaku3
        '
        Me.txtIppanKingaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtIppanKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku3.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku3.Location = New System.Drawing.Point(216, 92)
        Me.txtIppanKingaku3.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku3.MinValue = New Decimal(New Integer() {276447231, 23283, 0, System.Int32.MinValue})
        Me.txtIppanKingaku3.Name = "txtIppanKingaku3"
        Me.txtIppanKingaku3.ReadOnly = True
        Me.txtIppanKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku3.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku3.TabIndex = 2
        Me.txtIppanKingaku3.Value = Nothing
        '
        'txtIppanKingaku2
        '
        Me.txtIppanKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtIppanKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku2.Location = New System.Drawing.Point(216, 68)
        Me.txtIppanKingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, System.Int32.MinValue})
        Me.txtIppanKingaku2.Name = "txtIppanKingaku2"
        Me.txtIppanKingaku2.ReadOnly = True
        Me.txtIppanKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku2.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku2.TabIndex = 1
        Me.txtIppanKingaku2.Value = Nothing
        '
        'lblBango7
        '
        Appearance80.BorderColor = System.Drawing.Color.Black
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblBango7.Appearance = Appearance80
        Me.lblBango7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango7.Location = New System.Drawing.Point(384, 222)
        Me.lblBango7.Name = "lblBango7"
        Me.lblBango7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango7.Size = New System.Drawing.Size(25, 31)
        Me.lblBango7.TabIndex = 1216
        Me.lblBango7.Text = "13"
        '
        'txtIppanKingaku8
        '
        Me.txtIppanKingaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku8.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtIppanKingaku8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku8.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku8.Location = New System.Drawing.Point(216, 227)
        Me.txtIppanKingaku8.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku8.MinValue = New Decimal(New Integer() {276447231, 23283, 0, System.Int32.MinValue})
        Me.txtIppanKingaku8.Name = "txtIppanKingaku8"
        Me.txtIppanKingaku8.ReadOnly = True
        Me.txtIppanKingaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku8.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku8.TabIndex = 7
        Me.txtIppanKingaku8.TabStop = False
        Me.txtIppanKingaku8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtIppanKingaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtIppanKingaku8.Value = Nothing
        '
        'lblIppanKingaku8No
        '
        Appearance81.BorderColor = System.Drawing.Color.Black
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku8No.Appearance = Appearance81
        Me.lblIppanKingaku8No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku8No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku8No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku8No.Location = New System.Drawing.Point(184, 222)
        Me.lblIppanKingaku8No.Name = "lblIppanKingaku8No"
        Me.lblIppanKingaku8No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku8No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku8No.TabIndex = 1213
        Me.lblIppanKingaku8No.Text = "⑧"
        '
        'lblIppanKingaku8x1
        '
        Appearance82.BorderColor = System.Drawing.Color.Black
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku8x1.Appearance = Appearance82
        Me.lblIppanKingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku8x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku8x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku8x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku8x1.Location = New System.Drawing.Point(5, 222)
        Me.lblIppanKingaku8x1.Name = "lblIppanKingaku8x1"
        Me.lblIppanKingaku8x1.Size = New System.Drawing.Size(180, 31)
        Me.lblIppanKingaku8x1.TabIndex = 1212
        Me.lblIppanKingaku8x1.Text = "控 除 不 足 還 付 税 額　　(⑦－②－③)"
        '
        'txtIppanKingaku7
        '
        Me.txtIppanKingaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku7.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtIppanKingaku7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIppanKingaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku7.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku7.Location = New System.Drawing.Point(216, 197)
        Me.txtIppanKingaku7.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku7.MinValue = New Decimal(New Integer() {276447231, 23283, 0, System.Int32.MinValue})
        Me.txtIppanKingaku7.Name = "txtIppanKingaku7"
        Me.txtIppanKingaku7.ReadOnly = True
        Me.txtIppanKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIppanKingaku7.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEnd, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku7.TabIndex = 6
        Me.txtIppanKingaku7.TabStop = False
        Me.txtIppanKingaku7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtIppanKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtIppanKingaku7.Value = Nothing
        '
        'lblIppanKingaku7No
        '
        Appearance83.BorderColor = System.Drawing.Color.Black
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku7No.Appearance = Appearance83
        Me.lblIppanKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku7No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku7No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku7No.Location = New System.Drawing.Point(184, 192)
        Me.lblIppanKingaku7No.Name = "lblIppanKingaku7No"
        Me.lblIppanKingaku7No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku7No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku7No.TabIndex = 1208
        Me.lblIppanKingaku7No.Text = "⑦"
        '
        'lblIppanKingaku7x1
        '
        Appearance84.BorderColor = System.Drawing.Color.Black
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku7x1.Appearance = Appearance84
        Me.lblIppanKingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku7x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku7x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku7x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku7x1.Location = New System.Drawing.Point(27, 192)
        Me.lblIppanKingaku7x1.Name = "lblIppanKingaku7x1"
        Me.lblIppanKingaku7x1.Size = New System.Drawing.Size(158, 31)
        Me.lblIppanKingaku7x1.TabIndex = 1207
        Me.lblIppanKingaku7x1.Text = "控　除　税　額　小　計　(④＋⑤＋⑥)"
        '
        'lblBango6
        '
        Appearance85.BorderColor = System.Drawing.Color.Black
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblBango6.Appearance = Appearance85
        Me.lblBango6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango6.Location = New System.Drawing.Point(384, 168)
        Me.lblBango6.Name = "lblBango6"
        Me.lblBango6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango6.Size = New System.Drawing.Size(25, 25)
        Me.lblBango6.TabIndex = 1206
        Me.lblBango6.Text = "10"
        '
        'lblIppanKingaku6No
        '
        Appearance86.BorderColor = System.Drawing.Color.Black
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku6No.Appearance = Appearance86
        Me.lblIppanKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku6No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku6No.Location = New System.Drawing.Point(184, 168)
        Me.lblIppanKingaku6No.Name = "lblIppanKingaku6No"
        Me.lblIppanKingaku6No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku6No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku6No.TabIndex = 1203
        Me.lblIppanKingaku6No.Text = "⑥"
        '
        'lblIppanKingaku6x1
        '
        Appearance87.BorderColor = System.Drawing.Color.Black
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku6x1.Appearance = Appearance87
        Me.lblIppanKingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku6x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku6x1.JustifyFull = True
        Me.lblIppanKingaku6x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku6x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku6x1.Location = New System.Drawing.Point(27, 168)
        Me.lblIppanKingaku6x1.Name = "lblIppanKingaku6x1"
        Me.lblIppanKingaku6x1.Size = New System.Drawing.Size(158, 25)
        Me.lblIppanKingaku6x1.TabIndex = 1202
        Me.lblIppanKingaku6x1.Text = "貸倒れに係る税額"
        '
        'lblBango5
        '
        Appearance88.BorderColor = System.Drawing.Color.Black
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblBango5.Appearance = Appearance88
        Me.lblBango5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango5.Location = New System.Drawing.Point(384, 138)
        Me.lblBango5.Name = "lblBango5"
        Me.lblBango5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango5.Size = New System.Drawing.Size(25, 31)
        Me.lblBango5.TabIndex = 1201
        Me.lblBango5.Text = "09"
        '
        'lblIppanKingaku5No
        '
        Appearance89.BorderColor = System.Drawing.Color.Black
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku5No.Appearance = Appearance89
        Me.lblIppanKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku5No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku5No.Location = New System.Drawing.Point(184, 138)
        Me.lblIppanKingaku5No.Name = "lblIppanKingaku5No"
        Me.lblIppanKingaku5No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku5No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku5No.TabIndex = 1198
        Me.lblIppanKingaku5No.Text = "⑤"
        '
        'DeductionAmountLabel
        '
        Appearance90.BorderColor = System.Drawing.Color.Black
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.DeductionAmountLabel.Appearance = Appearance90
        Me.DeductionAmountLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.DeductionAmountLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DeductionAmountLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DeductionAmountLabel.Location = New System.Drawing.Point(5, 114)
        Me.DeductionAmountLabel.Name = "lblKojogaku"
        Me.DeductionAmountLabel.Size = New System.Drawing.Size(23, 109)
        Me.DeductionAmountLabel.TabIndex = 1196
        Me.DeductionAmountLabel.Text = "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblBango4
        '
        Appearance91.BorderColor = System.Drawing.Color.Black
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblBango4.Appearance = Appearance91
        Me.lblBango4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBango4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango4.Location = New System.Drawing.Point(384, 114)
        Me.lblBango4.Name = "lblBango4"
        Me.lblBango4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango4.Size = New System.Drawing.Size(25, 25)
        Me.lblBango4.TabIndex = 909
        Me.lblBango4.Text = "08"
        '
        'lblIppanKingaku4No
        '
        Appearance92.BorderColor = System.Drawing.Color.Black
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku4No.Appearance = Appearance92
        Me.lblIppanKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku4No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku4No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku4No.Location = New System.Drawing.Point(184, 114)
        Me.lblIppanKingaku4No.Name = "lblIppanKingaku4No"
        Me.lblIppanKingaku4No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku4No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku4No.TabIndex = 906
        Me.lblIppanKingaku4No.Text = "④"
        '
        'lblIppanKingaku4x1
        '
        Appearance93.BorderColor = System.Drawing.Color.Black
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku4x1.Appearance = Appearance93
        Me.lblIppanKingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku4x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblIppanKingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub
End Class
