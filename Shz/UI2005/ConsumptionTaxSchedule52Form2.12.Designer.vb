Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

    '''<summary>
    ''' デザイナーサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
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
        Me.txtFhyo5_2Kingaku12D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12D.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12D.Location = New System.Drawing.Point(664, 57)
        Me.txtFhyo5_2Kingaku12D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12D.Name = "txtFhyo5_2Kingaku12D"
        Me.txtFhyo5_2Kingaku12D.ReadOnly = True
        Me.txtFhyo5_2Kingaku12D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku12D.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku12D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12D.TabIndex = 57
        Me.txtFhyo5_2Kingaku12D.TabStop = False
        Me.txtFhyo5_2Kingaku12D.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku12D.Value = Nothing
        '
        'lblKomokuBango15
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKomokuBango15.Appearance = Appearance6
        Me.lblKomokuBango15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango15.Location = New System.Drawing.Point(158, 166)
        Me.lblKomokuBango15.Name = "lblKomokuBango15"
        Me.lblKomokuBango15.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango15.TabIndex = 31
        Me.lblKomokuBango15.Text = "⑮"
        '
        'lblKomokuBango14
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKomokuBango14.Appearance = Appearance7
        Me.lblKomokuBango14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango14.Location = New System.Drawing.Point(158, 125)
        Me.lblKomokuBango14.Name = "lblKomokuBango14"
        Me.lblKomokuBango14.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango14.TabIndex = 24
        Me.lblKomokuBango14.Text = "⑭"
        '
        'lblFhyo5_2Kingaku14x2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Top"
        Me.lblFhyo5_2Kingaku14x2.Appearance = Appearance8
        Me.lblFhyo5_2Kingaku14x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku14x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku14x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku14x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku14x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku14x2.Location = New System.Drawing.Point(25, 145)
        Me.lblFhyo5_2Kingaku14x2.Name = "lblFhyo5_2Kingaku14x2"
        Me.lblFhyo5_2Kingaku14x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku14x2.TabIndex = 23
        Me.lblFhyo5_2Kingaku14x2.Text = "（小売業）"
        '
        'lblFhyo5_2Kingaku14x1
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblFhyo5_2Kingaku14x1.Appearance = Appearance9
        Me.lblFhyo5_2Kingaku14x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku14x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku14x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku14x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku14x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku14x1.Location = New System.Drawing.Point(25, 125)
        Me.lblFhyo5_2Kingaku14x1.Name = "lblFhyo5_2Kingaku14x1"
        Me.lblFhyo5_2Kingaku14x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku14x1.TabIndex = 22
        Me.lblFhyo5_2Kingaku14x1.Text = "第二種事業"
        '
        'lblKomokuBango13
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKomokuBango13.Appearance = Appearance10
        Me.lblKomokuBango13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango13.Location = New System.Drawing.Point(158, 84)
        Me.lblKomokuBango13.Name = "lblKomokuBango13"
        Me.lblKomokuBango13.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango13.TabIndex = 17
        Me.lblKomokuBango13.Text = "⑬"
        '
        'lblFhyo5_2Kingaku13x1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku13x1.Appearance = Appearance11
        Me.lblFhyo5_2Kingaku13x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku13x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku13x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku13x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku13x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku13x1.Location = New System.Drawing.Point(25, 85)
        Me.lblFhyo5_2Kingaku13x1.Name = "lblFhyo5_2Kingaku13x1"
        Me.lblFhyo5_2Kingaku13x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku13x1.TabIndex = 15
        Me.lblFhyo5_2Kingaku13x1.Text = "第一種事業"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine44.Location = New System.Drawing.Point(24, 165)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine44.TabIndex = 68
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine45.Location = New System.Drawing.Point(24, 124)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine45.TabIndex = 67
        Me.JalnorexLine45.TabStop = False
        '
        'lblFhyo5_2Kingaku12
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku12.Appearance = Appearance12
        Me.lblFhyo5_2Kingaku12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku12.JustifyFull = True
        Me.lblFhyo5_2Kingaku12.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku12.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku12.Location = New System.Drawing.Point(2, 43)
        Me.lblFhyo5_2Kingaku12.Name = "lblFhyo5_2Kingaku12"
        Me.lblFhyo5_2Kingaku12.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo5_2Kingaku12.TabIndex = 9
        Me.lblFhyo5_2Kingaku12.Text = "事業区分別の合計額"
        '
        'lblKomokuBango12
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKomokuBango12.Appearance = Appearance13
        Me.lblKomokuBango12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango12.Location = New System.Drawing.Point(158, 43)
        Me.lblKomokuBango12.Name = "lblKomokuBango12"
        Me.lblKomokuBango12.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango12.TabIndex = 10
        Me.lblKomokuBango12.Text = "⑫"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine46.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 246)
        Me.JalnorexLine46.TabIndex = 65
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine47.Location = New System.Drawing.Point(24, 83)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine47.TabIndex = 63
        Me.JalnorexLine47.TabStop = False
        '
        'lblInput3Sub2KbnD2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2KbnD2.Appearance = Appearance14
        Me.lblInput3Sub2KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnD2.Location = New System.Drawing.Point(662, 22)
        Me.lblInput3Sub2KbnD2.Name = "lblInput3Sub2KbnD2"
        Me.lblInput3Sub2KbnD2.Size = New System.Drawing.Size(159, 20)
        Me.lblInput3Sub2KbnD2.TabIndex = 8
        Me.lblInput3Sub2KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub2KbnD1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub2KbnD1.Appearance = Appearance15
        Me.lblInput3Sub2KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnD1.Location = New System.Drawing.Point(662, 2)
        Me.lblInput3Sub2KbnD1.Name = "lblInput3Sub2KbnD1"
        Me.lblInput3Sub2KbnD1.Size = New System.Drawing.Size(159, 20)
        Me.lblInput3Sub2KbnD1.TabIndex = 7
        Me.lblInput3Sub2KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub2KbnC2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2KbnC2.Appearance = Appearance16
        Me.lblInput3Sub2KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnC2.Location = New System.Drawing.Point(501, 22)
        Me.lblInput3Sub2KbnC2.Name = "lblInput3Sub2KbnC2"
        Me.lblInput3Sub2KbnC2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnC2.TabIndex = 6
        Me.lblInput3Sub2KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub2KbnC1
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub2KbnC1.Appearance = Appearance17
        Me.lblInput3Sub2KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnC1.Location = New System.Drawing.Point(501, 2)
        Me.lblInput3Sub2KbnC1.Name = "lblInput3Sub2KbnC1"
        Me.lblInput3Sub2KbnC1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnC1.TabIndex = 5
        Me.lblInput3Sub2KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub2KbnB2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2KbnB2.Appearance = Appearance18
        Me.lblInput3Sub2KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnB2.Location = New System.Drawing.Point(340, 22)
        Me.lblInput3Sub2KbnB2.Name = "lblInput3Sub2KbnB2"
        Me.lblInput3Sub2KbnB2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnB2.TabIndex = 4
        Me.lblInput3Sub2KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub2KbnB1
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub2KbnB1.Appearance = Appearance19
        Me.lblInput3Sub2KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnB1.Location = New System.Drawing.Point(340, 2)
        Me.lblInput3Sub2KbnB1.Name = "lblInput3Sub2KbnB1"
        Me.lblInput3Sub2KbnB1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnB1.TabIndex = 3
        Me.lblInput3Sub2KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub2KbnA2
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2KbnA2.Appearance = Appearance20
        Me.lblInput3Sub2KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput3Sub2KbnA2.Name = "lblInput3Sub2KbnA2"
        Me.lblInput3Sub2KbnA2.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnA2.TabIndex = 2
        Me.lblInput3Sub2KbnA2.Text = "Ａ"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine48.Location = New System.Drawing.Point(661, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 289)
        Me.JalnorexLine48.TabIndex = 7
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine49.Location = New System.Drawing.Point(500, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 289)
        Me.JalnorexLine49.TabIndex = 54
        Me.JalnorexLine49.TabStop = False
        '
        'lblInput3Sub2KbnA1
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub2KbnA1.Appearance = Appearance21
        Me.lblInput3Sub2KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput3Sub2KbnA1.Name = "lblInput3Sub2KbnA1"
        Me.lblInput3Sub2KbnA1.Size = New System.Drawing.Size(160, 20)
        Me.lblInput3Sub2KbnA1.TabIndex = 1
        Me.lblInput3Sub2KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine50.Location = New System.Drawing.Point(339, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 289)
        Me.JalnorexLine50.TabIndex = 53
        Me.JalnorexLine50.TabStop = False
        '
        'lblInput3Sub2Komoku
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblInput3Sub2Komoku.Appearance = Appearance22
        Me.lblInput3Sub2Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub2Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2Komoku.JustifyFull = True
        Me.lblInput3Sub2Komoku.JustifyPaddingLeft = 20
        Me.lblInput3Sub2Komoku.JustifyPaddingRight = 20
        Me.lblInput3Sub2Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub2Komoku.Name = "lblInput3Sub2Komoku"
        Me.lblInput3Sub2Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput3Sub2Komoku.TabIndex = 0
        Me.lblInput3Sub2Komoku.Text = "項目"
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine51.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 289)
        Me.JalnorexLine51.TabIndex = 51
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine52.TabIndex = 52
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine53.LineWidth = 2
        Me.JalnorexLine53.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(2, 286)
        Me.JalnorexLine53.TabIndex = 2
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine54.LineWidth = 2
        Me.JalnorexLine54.Location = New System.Drawing.Point(2, 288)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine54.TabIndex = 50
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine55.LineWidth = 2
        Me.JalnorexLine55.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine55.TabIndex = 1
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(2, 290)
        Me.JalnorexLine56.TabIndex = 0
        Me.JalnorexLine56.TabStop = False
        '
        'lblFhyo5_2Kingaku13x2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku13x2.Appearance = Appearance23
        Me.lblFhyo5_2Kingaku13x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku13x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku13x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku13x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku13x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku13x2.Location = New System.Drawing.Point(25, 104)
        Me.lblFhyo5_2Kingaku13x2.Name = "lblFhyo5_2Kingaku13x2"
        Me.lblFhyo5_2Kingaku13x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku13x2.TabIndex = 16
        Me.lblFhyo5_2Kingaku13x2.Text = "（卸売業）"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine57.Location = New System.Drawing.Point(24, 84)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 204)
        Me.JalnorexLine57.TabIndex = 65
        Me.JalnorexLine57.TabStop = False
        '
        'txtFhyo5_2Kingaku12B
        '
        Me.txtFhyo5_2Kingaku12B.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12B.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku12B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12B.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12B.Location = New System.Drawing.Point(342, 57)
        Me.txtFhyo5_2Kingaku12B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12B.Name = "txtFhyo5_2Kingaku12B"
        Me.txtFhyo5_2Kingaku12B.ReadOnly = True
        Me.txtFhyo5_2Kingaku12B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku12B.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku12B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12B.TabIndex = 55
        Me.txtFhyo5_2Kingaku12B.TabStop = False
        Me.txtFhyo5_2Kingaku12B.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku12B.Value = Nothing
        '
        'txtFhyo5_2Kingaku12C
        '
        Me.txtFhyo5_2Kingaku12C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku12C.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFhyo5_2Kingaku12C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku12C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12C.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku12C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku12C.Location = New System.Drawing.Point(503, 57)
        Me.txtFhyo5_2Kingaku12C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku12C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku12C.Name = "txtFhyo5_2Kingaku12C"
        Me.txtFhyo5_2Kingaku12C.ReadOnly = True
        Me.txtFhyo5_2Kingaku12C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku12C.Size = New System.Drawing.Size(156, 25)
        Me.txtFhyo5_2Kingaku12C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku12C.TabIndex = 56
        Me.txtFhyo5_2Kingaku12C.TabStop = False
        Me.txtFhyo5_2Kingaku12C.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFhyo5_2Kingaku12C.Value = Nothing
        '
        'lblInput3Sub2SubTitle
        '
        Me.lblInput3Sub2SubTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput3Sub2SubTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub2SubTitle.Location = New System.Drawing.Point(8, 834)
        Me.lblInput3Sub2SubTitle.Name = "lblInput3Sub2SubTitle"
        Me.lblInput3Sub2SubTitle.Size = New System.Drawing.Size(464, 16)
        Me.lblInput3Sub2SubTitle.TabIndex = 6
        Me.lblInput3Sub2SubTitle.Text = "(2) (1)の事業区分別の課税売上高に係る消費税額の明細"
        '
        'pnlInput3Sub1
        '
        Me.pnlInput3Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnDUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnCUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnBUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnAUnit1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblTani)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.lblInput3Sub1KbnD3)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7DWariai)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine40)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku11x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku11x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango11)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku10x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku10x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango10)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku11D)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine39)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku10D)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7C)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8B)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8A)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7A)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku9x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku9x2)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku9D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku8D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku7D)
        Me.pnlInput3Sub1.Controls.Add(Me.txtFhyo5_2Kingaku6D)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango9)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango8)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku8x2)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku8x1)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango7)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku7x1)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine14)
        Me.pnlInput3Sub1.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput3Sub1.Controls.Add(Me.lblFhyo5_2Kingaku6)
        Me.pnlInput3Sub1.Controls.Add(Me.lblKomokuBango6)
    End Sub

End Class
