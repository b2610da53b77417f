Option Strict Off
Option Explicit On

Partial Public Class frmShzFuhyo5
    Inherits frmShzTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lbl1shuJigyo
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lbl1shuJigyo.Appearance = Appearance5
        Me.lbl1shuJigyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl1shuJigyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbl1shuJigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1shuJigyo.Location = New System.Drawing.Point(48, 273)
        Me.lbl1shuJigyo.Name = "lbl1shuJigyo"
        Me.lbl1shuJigyo.Size = New System.Drawing.Size(167, 40)
        Me.lbl1shuJigyo.TabIndex = 596
        Me.lbl1shuJigyo.Text = "第一種事業(卸売業)"
        '
        'lblNo22
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblNo22.Appearance = Appearance18
        Me.lblNo22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo22.Location = New System.Drawing.Point(535, 643)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.Size = New System.Drawing.Size(25, 30)
        Me.lblNo22.TabIndex = 108
        Me.lblNo22.Text = "22"
        '
        'lblNo23
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblNo23.Appearance = Appearance7
        Me.lblNo23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo23.Location = New System.Drawing.Point(535, 672)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.Size = New System.Drawing.Size(25, 30)
        Me.lblNo23.TabIndex = 110
        Me.lblNo23.Text = "23"
        '
        'lblTani
        '
        Me.lblTani.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani.Location = New System.Drawing.Point(520, 273)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Size = New System.Drawing.Size(16, 8)
        Me.lblTani.TabIndex = 563
        Me.lblTani.Text = "％"
        '
        'txt5shuJigyo2
        '
        Me.txt5shuJigyo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt5shuJigyo2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txt5shuJigyo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt5shuJigyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txt5shuJigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt5shuJigyo2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt5shuJigyo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt5shuJigyo2.Location = New System.Drawing.Point(568, 437)
        Me.txt5shuJigyo2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt5shuJigyo2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt5shuJigyo2.Name = "txt5shuJigyo2"
        Me.txt5shuJigyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt5shuJigyo2.Size = New System.Drawing.Size(160, 25)
        Me.txt5shuJigyo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txt5shuJigyo2.TabIndex = 22
        Me.txt5shuJigyo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt5shuJigyo2.Value = Nothing
        '
        'txt4shuJigyo2
        '
        Me.txt4shuJigyo2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt4shuJigyo2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txt4shuJigyo2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt4shuJigyo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txt4shuJigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt4shuJigyo2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txt4shuJigyo2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt4shuJigyo2.Location = New System.Drawing.Point(568, 398)
        Me.txt4shuJigyo2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt4shuJigyo2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txt4shuJigyo2.Name = "txt4shuJigyo2"
        Me.txt4shuJigyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt4shuJigyo2.Size = New System.Drawing.Size(160, 25)
        Me.txt4shuJigyo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txt4shuJigyo2.TabIndex = 21
        Me.txt4shuJigyo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txt4shuJigyo2.Value = Nothing
        '
        'txtKasidaoreKaishuShohizeigaku
        '
        Me.txtKasidaoreKaishuShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasidaoreKaishuShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKasidaoreKaishuShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaoreKaishuShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaoreKaishuShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasidaoreKaishuShohizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKasidaoreKaishuShohizeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKasidaoreKaishuShohizeigaku.Location = New System.Drawing.Point(568, 47)
        Me.txtKasidaoreKaishuShohizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKasidaoreKaishuShohizeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKasidaoreKaishuShohizeigaku.Name = "txtKasidaoreKaishuShohizeigaku"
        Me.txtKasidaoreKaishuShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasidaoreKaishuShohizeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKasidaoreKaishuShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasidaoreKaishuShohizeigaku.TabIndex = 1
        Me.txtKasidaoreKaishuShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKasidaoreKaishuShohizeigaku.Value = Nothing
        '
        'txtJigyoKubnbetuGokeigaku1
        '
        Me.txtJigyoKubnbetuGokeigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtJigyoKubnbetuGokeigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKubnbetuGokeigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtJigyoKubnbetuGokeigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoKubnbetuGokeigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKubnbetuGokeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKubnbetuGokeigaku1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoKubnbetuGokeigaku1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtJigyoKubnbetuGokeigaku1.Location = New System.Drawing.Point(247, 242)
        Me.txtJigyoKubnbetuGokeigaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKubnbetuGokeigaku1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKubnbetuGokeigaku1.Name = "txtJigyoKubnbetuGokeigaku1"
        Me.txtJigyoKubnbetuGokeigaku1.ReadOnly = True
        Me.txtJigyoKubnbetuGokeigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKubnbetuGokeigaku1.Size = New System.Drawing.Size(160, 25)
        Me.txtJigyoKubnbetuGokeigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKubnbetuGokeigaku1.TabIndex = 11
        Me.txtJigyoKubnbetuGokeigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKubnbetuGokeigaku1.Value = Nothing
        '
        'txtJigyoKbnbetuGokeigaku2
        '
        Me.txtJigyoKbnbetuGokeigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKbnbetuGokeigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKbnbetuGokeigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtJigyoKbnbetuGokeigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKbnbetuGokeigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoKbnbetuGokeigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKbnbetuGokeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKbnbetuGokeigaku2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoKbnbetuGokeigaku2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtJigyoKbnbetuGokeigaku2.Location = New System.Drawing.Point(568, 242)
        Me.txtJigyoKbnbetuGokeigaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKbnbetuGokeigaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKbnbetuGokeigaku2.Name = "txtJigyoKbnbetuGokeigaku2"
        Me.txtJigyoKbnbetuGokeigaku2.ReadOnly = True
        Me.txtJigyoKbnbetuGokeigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKbnbetuGokeigaku2.Size = New System.Drawing.Size(160, 25)
        Me.txtJigyoKbnbetuGokeigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKbnbetuGokeigaku2.TabIndex = 17
        Me.txtJigyoKbnbetuGokeigaku2.TabStop = False
        Me.txtJigyoKbnbetuGokeigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoKbnbetuGokeigaku2.Value = Nothing
        '
        'txtKojoTaishoSiirezeigaku
        '
        Me.txtKojoTaishoSiirezeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoSiirezeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoSiirezeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKojoTaishoSiirezeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoSiirezeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoTaishoSiirezeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoSiirezeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoSiirezeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoTaishoSiirezeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKojoTaishoSiirezeigaku.Location = New System.Drawing.Point(568, 164)
        Me.txtKojoTaishoSiirezeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojoTaishoSiirezeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKojoTaishoSiirezeigaku.Name = "txtKojoTaishoSiirezeigaku"
        Me.txtKojoTaishoSiirezeigaku.ReadOnly = True
        Me.txtKojoTaishoSiirezeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoSiirezeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKojoTaishoSiirezeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoSiirezeigaku.TabIndex = 5
        Me.txtKojoTaishoSiirezeigaku.TabStop = False
        Me.txtKojoTaishoSiirezeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoTaishoSiirezeigaku.Value = Nothing
        '
        'txtKojoTaisyoSiireShohizeigaku
        '
        Me.txtKojoTaisyoSiireShohizeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaisyoSiireShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaisyoSiireShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKojoTaisyoSiireShohizeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaisyoSiireShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoTaisyoSiireShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaisyoSiireShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaisyoSiireShohizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoTaisyoSiireShohizeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKojoTaisyoSiireShohizeigaku.Location = New System.Drawing.Point(568, 125)
        Me.txtKojoTaisyoSiireShohizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKojoTaisyoSiireShohizeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKojoTaisyoSiireShohizeigaku.Name = "txtKojoTaisyoSiireShohizeigaku"
        Me.txtKojoTaisyoSiireShohizeigaku.ReadOnly = True
        Me.txtKojoTaisyoSiireShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaisyoSiireShohizeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKojoTaisyoSiireShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaisyoSiireShohizeigaku.TabIndex = 3
        Me.txtKojoTaisyoSiireShohizeigaku.TabStop = False
        Me.txtKojoTaisyoSiireShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoTaisyoSiireShohizeigaku.Value = Nothing
        '
        'txtKazeiHyojunShohizeigaku
        '
        Me.txtKazeiHyojunShohizeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKazeiHyojunShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojunShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKazeiHyojunShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiHyojunShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojunShohizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiHyojunShohizeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKazeiHyojunShohizeigaku.Location = New System.Drawing.Point(568, 8)
        Me.txtKazeiHyojunShohizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiHyojunShohizeigaku.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiHyojunShohizeigaku.Name = "txtKazeiHyojunShohizeigaku"
        Me.txtKazeiHyojunShohizeigaku.ReadOnly = True
        Me.txtKazeiHyojunShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHyojunShohizeigaku.Size = New System.Drawing.Size(160, 25)
        Me.txtKazeiHyojunShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunShohizeigaku.TabIndex = 0
        Me.txtKazeiHyojunShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiHyojunShohizeigaku.Value = Nothing
        '
        'lblNo26
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblNo26.Appearance = Appearance17
        Me.lblNo26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo26.Location = New System.Drawing.Point(535, 759)
        Me.lblNo26.Name = "lblNo26"
        Me.lblNo26.Size = New System.Drawing.Size(25, 30)
        Me.lblNo26.TabIndex = 116
        Me.lblNo26.Text = "26"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine31.Location = New System.Drawing.Point(559, 759)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine31.TabIndex = 115
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine30.Location = New System.Drawing.Point(559, 730)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine30.TabIndex = 113
        Me.JalnorexLine30.TabStop = False
        '
        'lblNo24
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblNo24.Appearance = Appearance8
        Me.lblNo24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo24.Location = New System.Drawing.Point(535, 701)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.Size = New System.Drawing.Size(25, 30)
        Me.lblNo24.TabIndex = 112
        Me.lblNo24.Text = "24"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine29.Location = New System.Drawing.Point(559, 701)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine29.TabIndex = 111
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine28.Location = New System.Drawing.Point(559, 672)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine28.TabIndex = 109
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine27.Location = New System.Drawing.Point(559, 643)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine27.TabIndex = 107
        Me.JalnorexLine27.TabStop = False
        '
        'lblNo21
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblNo21.Appearance = Appearance9
        Me.lblNo21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21.Location = New System.Drawing.Point(535, 614)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.Size = New System.Drawing.Size(25, 30)
        Me.lblNo21.TabIndex = 98
        Me.lblNo21.Text = "21"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine23.Location = New System.Drawing.Point(559, 614)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine23.TabIndex = 97
        Me.JalnorexLine23.TabStop = False
        '
        'lblNo20
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNo20.Appearance = Appearance6
        Me.lblNo20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo20.Location = New System.Drawing.Point(535, 585)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.Size = New System.Drawing.Size(25, 30)
        Me.lblNo20.TabIndex = 96
        Me.lblNo20.Text = "⑳"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine22.Location = New System.Drawing.Point(559, 585)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine22.TabIndex = 95
        Me.JalnorexLine22.TabStop = False
        '
        'lblNo19
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblNo19.Appearance = Appearance12
        Me.lblNo19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo19.Location = New System.Drawing.Point(535, 546)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.Size = New System.Drawing.Size(25, 40)
        Me.lblNo19.TabIndex = 92
        Me.lblNo19.Text = "⑲"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine20.Location = New System.Drawing.Point(559, 546)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine20.TabIndex = 91
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine18.Location = New System.Drawing.Point(559, 507)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine18.TabIndex = 85
        Me.JalnorexLine18.TabStop = False
        '
        'lblKojoTaishoSiireKeisansikiKbn
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoSiireKeisansikiKbn.Appearance = Appearance14
        Me.lblKojoTaishoSiireKeisansikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoSiireKeisansikiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojoTaishoSiireKeisansikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoSiireKeisansikiKbn.JustifyFull = True
        Me.lblKojoTaishoSiireKeisansikiKbn.JustifyPaddingLeft = 10
        Me.lblKojoTaishoSiireKeisansikiKbn.JustifyPaddingRight = 10
        Me.lblKojoTaishoSiireKeisansikiKbn.Location = New System.Drawing.Point(24, 468)
        Me.lblKojoTaishoSiireKeisansikiKbn.Name = "lblKojoTaishoSiireKeisansikiKbn"
        Me.lblKojoTaishoSiireKeisansikiKbn.Size = New System.Drawing.Size(537, 40)
        Me.lblKojoTaishoSiireKeisansikiKbn.TabIndex = 84
        Me.lblKojoTaishoSiireKeisansikiKbn.Text = "控除対象仕入税額の計算式区分"
        '
        'lblNo11
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblNo11.Appearance = Appearance15
        Me.lblNo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(214, 429)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(25, 40)
        Me.lblNo11.TabIndex = 81
        Me.lblNo11.Text = "⑪"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(559, 429)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine16.TabIndex = 80
        Me.JalnorexLine16.TabStop = False
        '
        'lblNo10
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = Appearance10
        Me.lblNo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(214, 390)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(25, 40)
        Me.lblNo10.TabIndex = 79
        Me.lblNo10.Text = "⑩"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.MiddleHorizon

    End Sub

#End Region


End Class
