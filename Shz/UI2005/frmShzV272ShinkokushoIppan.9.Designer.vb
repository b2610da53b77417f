Partial Class frmShzV272ShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '開発者は、このコメントを変更してはいけません。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()


        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtIppanKingaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IMEConvert, GrapeCity.Win.Input.KeyActions.IMENonConvert, GrapeCity.Win.Input.KeyActions.IMEConvert, GrapeCity.Win.Input.KeyActions.IMENonConvert, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtIppanKingaku7.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.On, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku7.TabIndex = 6
        Me.txtIppanKingaku7.TabStop = False
        Me.txtIppanKingaku7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtIppanKingaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtIppanKingaku7.Value = Nothing
        '
        'lblIppanKingaku7No
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku7No.Appearance = Appearance1
        Me.lblIppanKingaku7No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku7No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku7x1.Appearance = Appearance2
        Me.lblIppanKingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku7x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblBango6.Appearance = Appearance3
        Me.lblBango6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku6No.Appearance = Appearance4
        Me.lblIppanKingaku6No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku6No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku6x1.Appearance = Appearance5
        Me.lblIppanKingaku6x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku6x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblBango5.Appearance = Appearance6
        Me.lblBango5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku5No.Appearance = Appearance7
        Me.lblIppanKingaku5No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku5No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIppanKingaku5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku5No.Location = New System.Drawing.Point(184, 138)
        Me.lblIppanKingaku5No.Name = "lblIppanKingaku5No"
        Me.lblIppanKingaku5No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku5No.Size = New System.Drawing.Size(25, 31)
        Me.lblIppanKingaku5No.TabIndex = 1198
        Me.lblIppanKingaku5No.Text = "⑤"
        '
        'lblKojogaku
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.DeductionAmountLabel.Appearance = Appearance8
        Me.DeductionAmountLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.DeductionAmountLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.DeductionAmountLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DeductionAmountLabel.Location = New System.Drawing.Point(5, 114)
        Me.DeductionAmountLabel.Name = "lblKojogaku"
        Me.DeductionAmountLabel.Size = New System.Drawing.Size(23, 109)
        Me.DeductionAmountLabel.TabIndex = 1196
        Me.DeductionAmountLabel.Text = "控" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblBango4
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblBango4.Appearance = Appearance9
        Me.lblBango4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku4No.Appearance = Appearance10
        Me.lblIppanKingaku4No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku4No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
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
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku4x1.Appearance = Appearance11
        Me.lblIppanKingaku4x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku4x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIppanKingaku4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku4x1.JustifyFull = True
        Me.lblIppanKingaku4x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku4x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku4x1.Location = New System.Drawing.Point(27, 114)
        Me.lblIppanKingaku4x1.Name = "lblIppanKingaku4x1"
        Me.lblIppanKingaku4x1.Size = New System.Drawing.Size(158, 25)
        Me.lblIppanKingaku4x1.TabIndex = 905
        Me.lblIppanKingaku4x1.Text = "控除対象仕入税額"
        '
        'lblBango3
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblBango3.Appearance = Appearance12
        Me.lblBango3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblBango3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango3.Location = New System.Drawing.Point(384, 90)
        Me.lblBango3.Name = "lblBango3"
        Me.lblBango3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango3.Size = New System.Drawing.Size(25, 25)
        Me.lblBango3.TabIndex = 903
        Me.lblBango3.Text = "07"
        '
        'lblIppanKingaku3No
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku3No.Appearance = Appearance13
        Me.lblIppanKingaku3No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku3No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIppanKingaku3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku3No.Location = New System.Drawing.Point(184, 90)
        Me.lblIppanKingaku3No.Name = "lblIppanKingaku3No"
        Me.lblIppanKingaku3No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku3No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku3No.TabIndex = 900
        Me.lblIppanKingaku3No.Text = "③"
        '
        'lblIppanKingaku3x1
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku3x1.Appearance = Appearance14
        Me.lblIppanKingaku3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku3x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIppanKingaku3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku3x1.JustifyFull = True
        Me.lblIppanKingaku3x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku3x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku3x1.Location = New System.Drawing.Point(5, 90)
        Me.lblIppanKingaku3x1.Name = "lblIppanKingaku3x1"
        Me.lblIppanKingaku3x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku3x1.TabIndex = 899
        Me.lblIppanKingaku3x1.Text = "控除過大調整税額"
        '
        'lblBango2
        '
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblBango2.Appearance = Appearance15
        Me.lblBango2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblBango2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango2.Location = New System.Drawing.Point(384, 66)
        Me.lblBango2.Name = "lblBango2"
        Me.lblBango2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango2.Size = New System.Drawing.Size(25, 25)
        Me.lblBango2.TabIndex = 898
        Me.lblBango2.Text = "06"
        '
        'lblIppanKingaku2No
        '
        Appearance16.BorderColor = System.Drawing.Color.Black
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku2No.Appearance = Appearance16
        Me.lblIppanKingaku2No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku2No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIppanKingaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku2No.Location = New System.Drawing.Point(184, 66)
        Me.lblIppanKingaku2No.Name = "lblIppanKingaku2No"
        Me.lblIppanKingaku2No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku2No.Size = New System.Drawing.Size(25, 25)
        Me.lblIppanKingaku2No.TabIndex = 895
        Me.lblIppanKingaku2No.Text = "②"
        '
        'lblIppanKingaku2x1
        '
        Appearance17.BorderColor = System.Drawing.Color.Black
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku2x1.Appearance = Appearance17
        Me.lblIppanKingaku2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku2x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIppanKingaku2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku2x1.JustifyFull = True
        Me.lblIppanKingaku2x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku2x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku2x1.Location = New System.Drawing.Point(5, 66)
        Me.lblIppanKingaku2x1.Name = "lblIppanKingaku2x1"
        Me.lblIppanKingaku2x1.Size = New System.Drawing.Size(180, 25)
        Me.lblIppanKingaku2x1.TabIndex = 894
        Me.lblIppanKingaku2x1.Text = "消費税額"
        '
        'lblBango1
        '
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblBango1.Appearance = Appearance18
        Me.lblBango1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBango1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblBango1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBango1.Location = New System.Drawing.Point(384, 42)
        Me.lblBango1.Name = "lblBango1"
        Me.lblBango1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBango1.Size = New System.Drawing.Size(25, 25)
        Me.lblBango1.TabIndex = 893
        Me.lblBango1.Text = "03"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Top
        Me.JalnorexLine6.Location = New System.Drawing.Point(209, 42)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(200, 1)
        Me.JalnorexLine6.TabIndex = 892
        Me.JalnorexLine6.TabStop = False
        '
        'lblIppanKingaku1No
        '
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku1No.Appearance = Appearance19
        Me.lblIppanKingaku1No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku1No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIppanKingaku1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku1No.Location = New System.Drawing.Point(184, 27)
        Me.lblIppanKingaku1No.Name = "lblIppanKingaku1No"
        Me.lblIppanKingaku1No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIppanKingaku1No.Size = New System.Drawing.Size(25, 40)
        Me.lblIppanKingaku1No.TabIndex = 890
        Me.lblIppanKingaku1No.Text = "①"
        '
        'lblIppanKingaku1x1
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblIppanKingaku1x1.Appearance = Appearance20
        Me.lblIppanKingaku1x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku1x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblIppanKingaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku1x1.JustifyFull = True
        Me.lblIppanKingaku1x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku1x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku1x1.Location = New System.Drawing.Point(5, 27)
        Me.lblIppanKingaku1x1.Name = "lblIppanKingaku1x1"
        Me.lblIppanKingaku1x1.Size = New System.Drawing.Size(180, 40)
        Me.lblIppanKingaku1x1.TabIndex = 866
        Me.lblIppanKingaku1x1.Text = "課税標準額"
        '
        'lblShohizeiKeisan
        '
        Appearance21.BorderColor = System.Drawing.Color.Black
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblShohizeiKeisan.Appearance = Appearance21
        Me.lblShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiKeisan.JustifyFull = True
        Me.lblShohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblShohizeiKeisan.Location = New System.Drawing.Point(5, 3)
        Me.lblShohizeiKeisan.Name = "lblShohizeiKeisan"
        Me.lblShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblShohizeiKeisan.TabIndex = 865
        Me.lblShohizeiKeisan.Text = "この申告書による消費税の税額の計算"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine4.Location = New System.Drawing.Point(208, 66)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine4.TabIndex = 1231
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine11.Location = New System.Drawing.Point(208, 222)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine11.TabIndex = 1237
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine10.Location = New System.Drawing.Point(208, 192)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine10.TabIndex = 1236
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine9.Location = New System.Drawing.Point(208, 168)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine9.TabIndex = 1235
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine8.Location = New System.Drawing.Point(208, 138)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine8.TabIndex = 1234
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine7.Location = New System.Drawing.Point(208, 114)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine7.TabIndex = 1233
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine5.Location = New System.Drawing.Point(208, 90)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine5.TabIndex = 1232
        Me.JalnorexLine5.TabStop = False
        '
        'txtIppanKingaku21No
        '
        Me.txtIppanKingaku21No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku21No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku21No.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.txtIppanKingaku21No.Location = New System.Drawing.Point(184, 616)
        Me.txtIppanKingaku21No.Name = "txtIppanKingaku21No"
        Me.txtIppanKingaku21No.Size = New System.Drawing.Size(25, 25)
        Me.txtIppanKingaku21No.TabIndex = 1314
        Me.txtIppanKingaku21No.TabStop = False
        '
        'txtIppanKingaku22No
        '
        Me.txtIppanKingaku22No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku22No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku22No.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.txtIppanKingaku22No.Location = New System.Drawing.Point(184, 640)
        Me.txtIppanKingaku22No.Name = "txtIppanKingaku22No"
        Me.txtIppanKingaku22No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku22No.TabIndex = 1315
        Me.txtIppanKingaku22No.TabStop = False
        '
        'txtIppanKingaku24No
        '
        Me.txtIppanKingaku24No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku24No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku24No.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.txtIppanKingaku24No.Location = New System.Drawing.Point(184, 700)
        Me.txtIppanKingaku24No.Name = "txtIppanKingaku24No"
        Me.txtIppanKingaku24No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku24No.TabIndex = 1336
        Me.txtIppanKingaku24No.TabStop = False
        '
        'txtIppanKingaku25No
        '
        Me.txtIppanKingaku25No.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtIppanKingaku25No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku25No.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.txtIppanKingaku25No.Location = New System.Drawing.Point(184, 730)
        Me.txtIppanKingaku25No.Name = "txtIppanKingaku25No"
        Me.txtIppanKingaku25No.Size = New System.Drawing.Size(25, 31)
        Me.txtIppanKingaku25No.TabIndex = 1337
        Me.txtIppanKingaku25No.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine33.Location = New System.Drawing.Point(208, 42)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine33.TabIndex = 1340
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine34.Location = New System.Drawing.Point(208, 252)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(177, 31)
        Me.JalnorexLine34.TabIndex = 1341
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine35.Location = New System.Drawing.Point(208, 282)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(177, 25)
        Me.JalnorexLine35.TabIndex = 1342
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 762)
        Me.JalnorexLine22.TabIndex = 1338
        Me.JalnorexLine22.TabStop = False
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.chkTokuKazeiBepyoKbn)
        Me.pnlRight.Controls.Add(Me.lblTokuKazeiBepyoKbn)
        Me.pnlRight.Controls.Add(Me.lblKijunkikanKazeiuriage1)
        Me.pnlRight.Controls.Add(Me.txtKijunkikanKazeiuriage)
        Me.pnlRight.Controls.Add(Me.lblKijunkikanKazeiuriage2)
        Me.pnlRight.Controls.Add(Me.lblChihoShohizei)
        Me.pnlRight.Controls.Add(Me.Ratio5Over95Under2Label)
        Me.pnlRight.Controls.Add(Me.Ratio5Over95Under1Label)
        Me.pnlRight.Controls.Add(Me.lblTokurei2)
        Me.pnlRight.Controls.Add(Me.lblTokurei1)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizei6_3PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine68)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizei4PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine67)
        Me.pnlRight.Controls.Add(Me.txtShohizei63PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine66)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojun63PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine65)
        Me.pnlRight.Controls.Add(Me.txtShohizei4PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine64)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojun4PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine63)
        Me.pnlRight.Controls.Add(Me.txtShohizei3PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine62)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojun3PKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine61)
        Me.pnlRight.Controls.Add(Me.lblShohizeigaku)
        Me.pnlRight.Controls.Add(Me.lblKazeiHyojungaku)
        Me.pnlRight.Controls.Add(Me.lblBangoSpace)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizeiBlankKingaku)
        Me.pnlRight.Controls.Add(Me.txtShohizeiBlankKingaku)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojunBlankKingaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine60)
        Me.pnlRight.Controls.Add(Me.txtChihoShohizeiBlankKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine54)
        Me.pnlRight.Controls.Add(Me.txtKazeiHyojunBlankKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine26)
        Me.pnlRight.Controls.Add(Me.cboBankName)
        Me.pnlRight.Controls.Add(Me.lbl1718Uchiwake)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn63P)
        Me.pnlRight.Controls.Add(Me.lblYen3)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn4P2)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn2)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn63P1)
        Me.pnlRight.Controls.Add(Me.lblUchiwakeKbn1)
        Me.pnlRight.Controls.Add(Me.lblIgai)
        Me.pnlRight.Controls.Add(Me.lbl5Over95Under3)
        Me.pnlRight.Controls.Add(Me.lblKeisan9)
        Me.pnlRight.Controls.Add(Me.lblKeisan8)
        Me.pnlRight.Controls.Add(Me.lblKeisan7)
        Me.pnlRight.Controls.Add(Me.lblKeisan6)
        Me.pnlRight.Controls.Add(Me.lblKeisan5)
        Me.pnlRight.Controls.Add(Me.lblKeisan4)
        Me.pnlRight.Controls.Add(Me.lblKeisan3)
        Me.pnlRight.Controls.Add(Me.lblKeisan2)
        Me.pnlRight.Controls.Add(Me.lblKeisan1)

    End Sub

End Class
