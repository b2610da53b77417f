Partial Public Class frmShz10PerKazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''デザイナーで必要なメソッドです。 
    '''コード エディターを使用してこのメソッドを変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtKazeiShiireKingaku10E.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku10E.ClearAction = CType(1I, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku10E.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku10E.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10E.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10E.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku10E.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku10E.Location = New System.Drawing.Point(705, 8)
        Me.txtKazeiShiireKingaku10E.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku10E.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku10E.Name = "txtKazeiShiireKingaku10E"
        Me.txtKazeiShiireKingaku10E.ReadOnly = True
        Me.txtKazeiShiireKingaku10E.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1I, GrapeCity.Win.Input.KeyActions), CType(2I, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku10E.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku10E.Spin = New GrapeCity.Win.Input.Spin(CType(0I, Short), 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku10E.TabIndex = 39
        Me.txtKazeiShiireKingaku10E.TabStop = False
        Me.txtKazeiShiireKingaku10E.TextVAlign = CType(2I, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku10E.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Appearance110.TextHAlignAsString = "Left"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku10.Appearance = Appearance110
        Me.lblKazeiShiireKingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiShiireKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku10.JustifyPaddingLeft = 50
        Me.lblKazeiShiireKingaku10.JustifyPaddingRight = 50
        Me.lblKazeiShiireKingaku10.Location = New System.Drawing.Point(5, 1)
        Me.lblKazeiShiireKingaku10.Name = "lblKazeiShiireKingaku10"
        Me.lblKazeiShiireKingaku10.Size = New System.Drawing.Size(387, 42)
        Me.lblKazeiShiireKingaku10.TabIndex = 1811
        Me.lblKazeiShiireKingaku10.Text = "(5)課税仕入高の合計額（①＋②＋③＋⑥＋⑨）"
        '
        'pnlInput6
        '
        Me.pnlInput6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput6.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine160)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine46)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13x1)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine43)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12x3)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12x2)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12x1)
        Me.pnlInput6.Controls.Add(Me.lblYen5)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireZeikomi13)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireZeikomi12)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine57)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11x3)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine53)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine36)
        Me.pnlInput6.Controls.Add(Me.lblHeaderShohizei6)
        Me.pnlInput6.Controls.Add(Me.JalnorexLine212)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13No)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiShiireKaribarai11)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireKingaku13)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku12)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireZeikomi13)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiShiireKaribarai12)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireZeikomi11)
        Me.pnlInput6.Controls.Add(Me.pnlKazeiShiireKaribarai13)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku13)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11x2)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireZeikomi11)
        Me.pnlInput6.Controls.Add(Me.lblKazeiShiireKingaku11x1)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireZeikomi12)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireKingaku11)
        Me.pnlInput6.Controls.Add(Me.txtKazeiShiireKingaku12)
        Me.pnlInput6.Location = New System.Drawing.Point(0, 760)
        Me.pnlInput6.Name = "pnlInput6"
        Me.pnlInput6.Size = New System.Drawing.Size(989, 497)
        Me.pnlInput6.TabIndex = 69
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeSolid
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 193)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1041, 1)
        Me.JalnorexLine40.TabIndex = 1801
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeSolid
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 41)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1041, 1)
        Me.JalnorexLine22.TabIndex = 1908
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine160
        '
        Me.JalnorexLine160.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine160.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeSolid
        Me.JalnorexLine160.LineWidth = 2
        Me.JalnorexLine160.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine160.TabIndex = 1878
        Me.JalnorexLine160.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeDot
        Me.JalnorexLine46.LineWidth = 2
        Me.JalnorexLine46.Location = New System.Drawing.Point(987, 0)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(2, 497)
        Me.JalnorexLine46.TabIndex = 2014
        Me.JalnorexLine46.TabStop = False
        '
        'lblKazeiShiireKingaku13x3
        '
        Me.lblKazeiShiireKingaku13x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13x3.Location = New System.Drawing.Point(12, 473)
        Me.lblKazeiShiireKingaku13x3.Name = "lblKazeiShiireKingaku13x3"
        Me.lblKazeiShiireKingaku13x3.Size = New System.Drawing.Size(243, 18)
        Me.lblKazeiShiireKingaku13x3.TabIndex = 2013
        Me.lblKazeiShiireKingaku13x3.Text = "等の金額を加算して計算します。"
        '
        'lblKazeiShiireKingaku13x2
        '
        Me.lblKazeiShiireKingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13x2.Location = New System.Drawing.Point(12, 456)
        Me.lblKazeiShiireKingaku13x2.Name = "lblKazeiShiireKingaku13x2"
        Me.lblKazeiShiireKingaku13x2.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiShiireKingaku13x2.TabIndex = 2011
        Me.lblKazeiShiireKingaku13x2.Text = "用分欄の金額に輸入取引以外の取引に係る仮払消費税"
        '
        'lblKazeiShiireKingaku13x1
        '
        Me.lblKazeiShiireKingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13x1.Location = New System.Drawing.Point(12, 439)
        Me.lblKazeiShiireKingaku13x1.Name = "lblKazeiShiireKingaku13x1"
        Me.lblKazeiShiireKingaku13x1.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiShiireKingaku13x1.TabIndex = 2012
        Me.lblKazeiShiireKingaku13x1.Text = "　税抜経理方式によっている場合、⑩標準税率7.8%適"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeSolid
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 345)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1041, 1)
        Me.JalnorexLine43.TabIndex = 1801
        Me.JalnorexLine43.TabStop = False
        '
        'lblKazeiShiireKingaku12x3
        '
        Me.lblKazeiShiireKingaku12x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12x3.Location = New System.Drawing.Point(8, 321)
        Me.lblKazeiShiireKingaku12x3.Name = "lblKazeiShiireKingaku12x3"
        Me.lblKazeiShiireKingaku12x3.Size = New System.Drawing.Size(253, 18)
        Me.lblKazeiShiireKingaku12x3.TabIndex = 2010
        Me.lblKazeiShiireKingaku12x3.Text = "税等の金額を加算して計算します。"
        '
        'lblKazeiShiireKingaku12x2
        '
        Me.lblKazeiShiireKingaku12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12x2.Location = New System.Drawing.Point(8, 304)
        Me.lblKazeiShiireKingaku12x2.Name = "lblKazeiShiireKingaku12x2"
        Me.lblKazeiShiireKingaku12x2.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiShiireKingaku12x2.TabIndex = 2008
        Me.lblKazeiShiireKingaku12x2.Text = "適用分欄の金額に輸入取引以外の取引に係る仮払消費"
        '
        'lblKazeiShiireKingaku12x1
        '
        Me.lblKazeiShiireKingaku12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12x1.Location = New System.Drawing.Point(8, 287)
        Me.lblKazeiShiireKingaku12x1.Name = "lblKazeiShiireKingaku12x1"
        Me.lblKazeiShiireKingaku12x1.Size = New System.Drawing.Size(379, 18)
        Me.lblKazeiShiireKingaku12x1.TabIndex = 2009
        Me.lblKazeiShiireKingaku12x1.Text = "　税抜経理方式によっている場合、⑩軽減税率6.24%"
        '
        'lblYen5
        '
        Me.lblYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(972, 44)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(13, 11)
        Me.lblYen5.TabIndex = 2007
        Me.lblYen5.Text = "円"
        '
        'lblKazeiShiireZeikomi13
        '
        Me.lblKazeiShiireZeikomi13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi13.Location = New System.Drawing.Point(210, 401)
        Me.lblKazeiShiireZeikomi13.Name = "lblKazeiShiireZeikomi13"
        Me.lblKazeiShiireZeikomi13.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiShiireZeikomi13.TabIndex = 2006
        Me.lblKazeiShiireZeikomi13.Text = "円 Ｘ 7.8 / 110"
        '
        'lblKazeiShiireZeikomi12
        '
        Me.lblKazeiShiireZeikomi12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireZeikomi12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireZeikomi12.Location = New System.Drawing.Point(210, 248)
        Me.lblKazeiShiireZeikomi12.Name = "lblKazeiShiireZeikomi12"
        Me.lblKazeiShiireZeikomi12.Size = New System.Drawing.Size(136, 14)
        Me.lblKazeiShiireZeikomi12.TabIndex = 2005
        Me.lblKazeiShiireZeikomi12.Text = "円 Ｘ 6.24 / 108"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeDot
        Me.JalnorexLine57.Location = New System.Drawing.Point(415, 41)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 497)
        Me.JalnorexLine57.TabIndex = 2003
        Me.JalnorexLine57.TabStop = False
        '
        'lblKazeiShiireKingaku11x3
        '
        Me.lblKazeiShiireKingaku11x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11x3.Location = New System.Drawing.Point(8, 168)
        Me.lblKazeiShiireKingaku11x3.Name = "lblKazeiShiireKingaku11x3"
        Me.lblKazeiShiireKingaku11x3.Size = New System.Drawing.Size(243, 18)
        Me.lblKazeiShiireKingaku11x3.TabIndex = 2002
        Me.lblKazeiShiireKingaku11x3.Text = "の金額を加算して計算します。"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeDot
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(2, 495)
        Me.JalnorexLine53.TabIndex = 2000
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeDot
        Me.JalnorexLine36.Location = New System.Drawing.Point(394, 41)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 497)
        Me.JalnorexLine36.TabIndex = 1917
        Me.JalnorexLine36.TabStop = False
        '
        'lblHeaderShohizei6
        '
        Appearance119.TextHAlignAsString = "Left"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblHeaderShohizei6.Appearance = Appearance119
        Me.lblHeaderShohizei6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHeaderShohizei6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeaderShohizei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeaderShohizei6.JustifyPaddingLeft = 50
        Me.lblHeaderShohizei6.JustifyPaddingRight = 50
        Me.lblHeaderShohizei6.Location = New System.Drawing.Point(5, 1)
        Me.lblHeaderShohizei6.Name = "lblHeaderShohizei6"
        Me.lblHeaderShohizei6.Size = New System.Drawing.Size(376, 42)
        Me.lblHeaderShohizei6.TabIndex = 1909
        Me.lblHeaderShohizei6.Text = "(6)課税仕入れに係る消費税額の計算"
        '
        'JalnorexLine212
        '
        Me.JalnorexLine212.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine212.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TypeSolid
        Me.JalnorexLine212.LineWidth = 2
        Me.JalnorexLine212.Location = New System.Drawing.Point(0, 495)
        Me.JalnorexLine212.Name = "JalnorexLine212"
        Me.JalnorexLine212.Size = New System.Drawing.Size(989, 2)
        Me.JalnorexLine212.TabIndex = 38
        Me.JalnorexLine212.TabStop = False
        '
        'lblKazeiShiireKingaku11No
        '
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku11No.Appearance = Appearance120
        Me.lblKazeiShiireKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11No.Location = New System.Drawing.Point(397, 42)
        Me.lblKazeiShiireKingaku11No.Name = "lblKazeiShiireKingaku11No"
        Me.lblKazeiShiireKingaku11No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiShiireKingaku11No.TabIndex = 25
        Me.lblKazeiShiireKingaku11No.Text = "⑪"
        '
        'lblKazeiShiireKingaku12No
        '
        Appearance126.TextHAlignAsString = "Center"
        Appearance126.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku12No.Appearance = Appearance126
        Me.lblKazeiShiireKingaku12No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku12No.Location = New System.Drawing.Point(397, 194)
        Me.lblKazeiShiireKingaku12No.Name = "lblKazeiShiireKingaku12No"
        Me.lblKazeiShiireKingaku12No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiShiireKingaku12No.TabIndex = 33
        Me.lblKazeiShiireKingaku12No.Text = "⑫"
        '
        'lblKazeiShiireKingaku13No
        '
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku13No.Appearance = Appearance122
        Me.lblKazeiShiireKingaku13No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku13No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku13No.Location = New System.Drawing.Point(397, 345)
        Me.lblKazeiShiireKingaku13No.Name = "lblKazeiShiireKingaku13No"
        Me.lblKazeiShiireKingaku13No.Size = New System.Drawing.Size(18, 152)
        Me.lblKazeiShiireKingaku13No.TabIndex = 1904
        Me.lblKazeiShiireKingaku13No.Text = "⑬"
        '
        'lblKazeiShiireKingaku11
        '
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku11.Appearance = Appearance117
        Me.lblKazeiShiireKingaku11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKingaku11.Location = New System.Drawing.Point(418, 47)
        Me.lblKazeiShiireKingaku11.Name = "lblKazeiShiireKingaku11"
        Me.lblKazeiShiireKingaku11.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiShiireKingaku11.TabIndex = 1789
        Me.lblKazeiShiireKingaku11.Text = "（１円未満の端数切捨て）"
        '
        'pnlKazeiShiireKaribarai11
        '
        Me.pnlKazeiShiireKaribarai11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiShiireKaribarai11.Controls.Add(Me.txtKazeiShiireKaribarai11)
        Me.pnlKazeiShiireKaribarai11.Controls.Add(Me.lblKazeiShiireKaribarai11)
        Me.pnlKazeiShiireKaribarai11.Location = New System.Drawing.Point(24, 47)
        Me.pnlKazeiShiireKaribarai11.Name = "pnlKazeiShiireKaribarai11"
        Me.pnlKazeiShiireKaribarai11.Size = New System.Drawing.Size(368, 35)
        Me.pnlKazeiShiireKaribarai11.TabIndex = 41
        '
        'txtKazeiShiireKaribarai11
        '
        Me.txtKazeiShiireKaribarai11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKaribarai11.ClearAction = CType(1I, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKaribarai11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKaribarai11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai11.Location = New System.Drawing.Point(226, 4)
        Me.txtKazeiShiireKaribarai11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKaribarai11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKaribarai11.Name = "txtKazeiShiireKaribarai11"
        Me.txtKazeiShiireKaribarai11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1I, GrapeCity.Win.Input.KeyActions), CType(2I, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKaribarai11.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKaribarai11.Spin = New GrapeCity.Win.Input.Spin(CType(0I, Short), 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai11.TabIndex = 41
        Me.txtKazeiShiireKaribarai11.TextVAlign = CType(2I, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKaribarai11.Value = Nothing
        '
        'lblKazeiShiireKaribarai11
        '
        Appearance107.TextHAlignAsString = "Right"
        Appearance107.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKaribarai11.Appearance = Appearance107
        Me.lblKazeiShiireKaribarai11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai11.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiShiireKaribarai11.Name = "lblKazeiShiireKaribarai11"
        Me.lblKazeiShiireKaribarai11.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiShiireKaribarai11.TabIndex = 0
        Me.lblKazeiShiireKaribarai11.Text = "８％分の仮払消費税等"
        '
        'txtKazeiShiireKingaku13
        '
        Me.txtKazeiShiireKingaku13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKingaku13.ClearAction = CType(1I, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKingaku13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireKingaku13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKingaku13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireKingaku13.Location = New System.Drawing.Point(633, 409)
        Me.txtKazeiShiireKingaku13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKingaku13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKingaku13.Name = "txtKazeiShiireKingaku13"
        Me.txtKazeiShiireKingaku13.ReadOnly = True
        Me.txtKazeiShiireKingaku13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1I, GrapeCity.Win.Input.KeyActions), CType(2I, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKingaku13.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKingaku13.Spin = New GrapeCity.Win.Input.Spin(CType(0I, Short), 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKingaku13.TabIndex = 49
        Me.txtKazeiShiireKingaku13.TabStop = False
        Me.txtKazeiShiireKingaku13.TextVAlign = CType(2I, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKingaku13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKazeiShiireKingaku12
        '
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKingaku12.Appearance = Appearance108
        Me.lblKazeiShiireKingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiShiireKingaku12.Location = New System.Drawing.Point(415, 200)
        Me.lblKazeiShiireKingaku12.Name = "lblKazeiShiireKingaku12"
        Me.lblKazeiShiireKingaku12.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiShiireKingaku12.TabIndex = 1789
        Me.lblKazeiShiireKingaku12.Text = "（１円未満の端数切捨て）"
        '
        'txtKazeiShiireZeikomi13
        '
        Me.txtKazeiShiireZeikomi13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireZeikomi13.ClearAction = CType(1I, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireZeikomi13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireZeikomi13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireZeikomi13.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireZeikomi13.Location = New System.Drawing.Point(68, 396)
        Me.txtKazeiShiireZeikomi13.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireZeikomi13.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireZeikomi13.Name = "txtKazeiShiireZeikomi13"
        Me.txtKazeiShiireZeikomi13.ReadOnly = True
        Me.txtKazeiShiireZeikomi13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1I, GrapeCity.Win.Input.KeyActions), CType(2I, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireZeikomi13.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireZeikomi13.Spin = New GrapeCity.Win.Input.Spin(CType(0I, Short), 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireZeikomi13.TabIndex = 48
        Me.txtKazeiShiireZeikomi13.TabStop = False
        Me.txtKazeiShiireZeikomi13.TextVAlign = CType(2I, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireZeikomi13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlKazeiShiireKaribarai12
        '
        Me.pnlKazeiShiireKaribarai12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiShiireKaribarai12.Controls.Add(Me.txtKazeiShiireKaribarai12)
        Me.pnlKazeiShiireKaribarai12.Controls.Add(Me.lblKazeiShiireKaribarai12)
        Me.pnlKazeiShiireKaribarai12.Location = New System.Drawing.Point(24, 199)
        Me.pnlKazeiShiireKaribarai12.Name = "pnlKazeiShiireKaribarai12"
        Me.pnlKazeiShiireKaribarai12.Size = New System.Drawing.Size(368, 35)
        Me.pnlKazeiShiireKaribarai12.TabIndex = 44
        '
        'txtKazeiShiireKaribarai12
        '
        Me.txtKazeiShiireKaribarai12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireKaribarai12.ClearAction = CType(1I, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShiireKaribarai12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKazeiShiireKaribarai12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShiireKaribarai12.Location = New System.Drawing.Point(226, 4)
        Me.txtKazeiShiireKaribarai12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireKaribarai12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireKaribarai12.Name = "txtKazeiShiireKaribarai12"
        Me.txtKazeiShiireKaribarai12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1024I, GrapeCity.Win.Input.KeyActions), CType(1I, GrapeCity.Win.Input.KeyActions), CType(2I, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShiireKaribarai12.Size = New System.Drawing.Size(138, 25)
        Me.txtKazeiShiireKaribarai12.Spin = New GrapeCity.Win.Input.Spin(CType(0I, Short), 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireKaribarai12.TabIndex = 44
        Me.txtKazeiShiireKaribarai12.TextVAlign = CType(2I, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiShiireKaribarai12.Value = Nothing
        '
        'lblKazeiShiireKaribarai12
        '
        Appearance109.TextHAlignAsString = "Right"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblKazeiShiireKaribarai12.Appearance = Appearance109
        Me.lblKazeiShiireKaribarai12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShiireKaribarai12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShiireKaribarai12.Location = New System.Drawing.Point(1, 1)
        Me.lblKazeiShiireKaribarai12.Name = "lblKazeiShiireKaribarai12"
        Me.lblKazeiShiireKaribarai12.Size = New System.Drawing.Size(225, 32)
        Me.lblKazeiShiireKaribarai12.TabIndex = 537
        Me.lblKazeiShiireKaribarai12.Text = "軽減税率８％分の仮払消費税等"
        '
        'lblKazeiShiireZeikomi11
        '
        Me.lblKazeiShiireZeikomi11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    End Sub
End Class
