Partial Class frmShzV272KazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

    Friend WithEvents txtJigyoKazei8B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei8A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei7A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine59 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKeihiTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKyuryoTinginNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFukuriKoseihiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGenkasyokyakuhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSyomohinhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSongaiHokenryoNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSettaiKosaihiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKokokuSendenhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsusinhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblRyohiKotsuhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSuidoKonetsuhiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNidukuriUntinNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSozeikokaNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeihi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeihiTotalNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZappiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKasidaoraekinNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazeiName30No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazeiName29No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazeiName28No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazeiName27No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazeiName26No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazeiName25No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTidaiYatinNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblRisiWaribikiryoNo As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        '
        'txtJigyoKazei8B
        '
        Me.txtJigyoKazei8B.Buttons.Clear()
        Me.txtJigyoKazei8B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8B.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei8B.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei8B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei8B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8B.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8B.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei8B.Location = New System.Drawing.Point(219, 231)
        Me.txtJigyoKazei8B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8B.Name = "txtJigyoKazei8B"
        Me.txtJigyoKazei8B.ReadOnly = True
        Me.txtJigyoKazei8B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei8B.Size = New System.Drawing.Size(160, 21)
        Me.txtJigyoKazei8B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8B.TabIndex = 23
        Me.txtJigyoKazei8B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei8B.Value = Nothing
        '
        'txtJigyoKazei8A
        '
        Me.txtJigyoKazei8A.Buttons.Clear()
        Me.txtJigyoKazei8A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei8A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei8A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei8A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei8A.Location = New System.Drawing.Point(219, 183)
        Me.txtJigyoKazei8A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei8A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei8A.Name = "txtJigyoKazei8A"
        Me.txtJigyoKazei8A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei8A.Size = New System.Drawing.Size(160, 21)
        Me.txtJigyoKazei8A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei8A.TabIndex = 22
        Me.txtJigyoKazei8A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei8A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoKazei8A.Value = Nothing
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine59.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedVertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(543, 181)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine59.TabIndex = 1019
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine58.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedVertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(380, 181)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine58.TabIndex = 1018
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine57.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedVertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(217, 181)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(164, 25)
        Me.JalnorexLine57.TabIndex = 1017
        Me.JalnorexLine57.TabStop = False
        '
        'lblKeihiTotal
        '
        Appearance30.BorderColor = System.Drawing.Color.Black
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKeihiTotal.Appearance = Appearance30
        Me.lblKeihiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeihiTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeihiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihiTotal.Location = New System.Drawing.Point(35, 757)
        Me.lblKeihiTotal.Name = "lblKeihiTotal"
        Me.lblKeihiTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeihiTotal.Size = New System.Drawing.Size(150, 25)
        Me.lblKeihiTotal.TabIndex = 1009
        Me.lblKeihiTotal.Text = "計"
        '
        'lblKeihiTotalNo
        '
        Me.lblKeihiTotalNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblKeihiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihiTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeihiTotalNo.IsEllipse = True
        Me.lblKeihiTotalNo.Location = New System.Drawing.Point(194, 762)
        Me.lblKeihiTotalNo.Name = "lblKeihiTotalNo"
        Me.lblKeihiTotalNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKeihiTotalNo.TabIndex = 1003
        Me.lblKeihiTotalNo.TabStop = False
        Me.lblKeihiTotalNo.Text = "32"
        Me.lblKeihiTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZappiNo
        '
        Me.lblZappiNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblZappiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZappiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZappiNo.IsEllipse = True
        Me.lblZappiNo.Location = New System.Drawing.Point(194, 738)
        Me.lblZappiNo.Name = "lblZappiNo"
        Me.lblZappiNo.Size = New System.Drawing.Size(14, 14)
        Me.lblZappiNo.TabIndex = 1002
        Me.lblZappiNo.TabStop = False
        Me.lblZappiNo.Text = "31"
        Me.lblZappiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine51.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedVertical
        Me.JalnorexLine51.Location = New System.Drawing.Point(184, 733)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine51.TabIndex = 1007
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine52.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedVertical
        Me.JalnorexLine52.Location = New System.Drawing.Point(184, 757)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine52.TabIndex = 1006
        Me.JalnorexLine52.TabStop = False
        '
        'lblKasidaoraekinNo
        '
        Me.lblKasidaoraekinNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblKasidaoraekinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasidaoraekinNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKasidaoraekinNo.IsEllipse = True
        Me.lblKasidaoraekinNo.Location = New System.Drawing.Point(195, 572)
        Me.lblKasidaoraekinNo.Name = "lblKasidaoraekinNo"
        Me.lblKasidaoraekinNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKasidaoraekinNo.TabIndex = 971
        Me.lblKasidaoraekinNo.TabStop = False
        Me.lblKasidaoraekinNo.Text = "24"
        Me.lblKasidaoraekinNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoKazeiName30No
        '
        Me.lblJigyoKazeiName30No.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazeiName30No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazeiName30No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazeiName30No.IsEllipse = True
        Me.lblJigyoKazeiName30No.Location = New System.Drawing.Point(194, 714)
        Me.lblJigyoKazeiName30No.Name = "lblJigyoKazeiName30No"
        Me.lblJigyoKazeiName30No.Size = New System.Drawing.Size(14, 14)
        Me.lblJigyoKazeiName30No.TabIndex = 989
        Me.lblJigyoKazeiName30No.TabStop = False
        Me.lblJigyoKazeiName30No.Text = "30"
        Me.lblJigyoKazeiName30No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoKazeiName29No
        '
        Me.lblJigyoKazeiName29No.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazeiName29No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazeiName29No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazeiName29No.IsEllipse = True
        Me.lblJigyoKazeiName29No.Location = New System.Drawing.Point(194, 691)
        Me.lblJigyoKazeiName29No.Name = "lblJigyoKazeiName29No"
        Me.lblJigyoKazeiName29No.Size = New System.Drawing.Size(14, 14)
        Me.lblJigyoKazeiName29No.TabIndex = 986
        Me.lblJigyoKazeiName29No.TabStop = False
        Me.lblJigyoKazeiName29No.Text = "29"
        Me.lblJigyoKazeiName29No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoKazeiName28No
        '
        Me.lblJigyoKazeiName28No.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazeiName28No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazeiName28No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazeiName28No.IsEllipse = True
        Me.lblJigyoKazeiName28No.Location = New System.Drawing.Point(194, 666)
        Me.lblJigyoKazeiName28No.Name = "lblJigyoKazeiName28No"
        Me.lblJigyoKazeiName28No.Size = New System.Drawing.Size(14, 14)
        Me.lblJigyoKazeiName28No.TabIndex = 983
        Me.lblJigyoKazeiName28No.TabStop = False
        Me.lblJigyoKazeiName28No.Text = "28"
        Me.lblJigyoKazeiName28No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoKazeiName27No
        '
        Me.lblJigyoKazeiName27No.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazeiName27No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazeiName27No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazeiName27No.IsEllipse = True
        Me.lblJigyoKazeiName27No.Location = New System.Drawing.Point(194, 644)
        Me.lblJigyoKazeiName27No.Name = "lblJigyoKazeiName27No"
        Me.lblJigyoKazeiName27No.Size = New System.Drawing.Size(14, 14)
        Me.lblJigyoKazeiName27No.TabIndex = 980
        Me.lblJigyoKazeiName27No.TabStop = False
        Me.lblJigyoKazeiName27No.Text = "27"
        Me.lblJigyoKazeiName27No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoKazeiName26No
        '
        Me.lblJigyoKazeiName26No.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazeiName26No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazeiName26No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazeiName26No.IsEllipse = True
        Me.lblJigyoKazeiName26No.Location = New System.Drawing.Point(194, 619)
        Me.lblJigyoKazeiName26No.Name = "lblJigyoKazeiName26No"
        Me.lblJigyoKazeiName26No.Size = New System.Drawing.Size(14, 14)
        Me.lblJigyoKazeiName26No.TabIndex = 977
        Me.lblJigyoKazeiName26No.TabStop = False
        Me.lblJigyoKazeiName26No.Text = "26"
        Me.lblJigyoKazeiName26No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoKazeiName25No
        '
        Me.lblJigyoKazeiName25No.BackColor = System.Drawing.SystemColors.Control
        Me.lblJigyoKazeiName25No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazeiName25No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoKazeiName25No.IsEllipse = True
        Me.lblJigyoKazeiName25No.Location = New System.Drawing.Point(194, 595)
        Me.lblJigyoKazeiName25No.Name = "lblJigyoKazeiName25No"
        Me.lblJigyoKazeiName25No.Size = New System.Drawing.Size(14, 14)
        Me.lblJigyoKazeiName25No.TabIndex = 974
        Me.lblJigyoKazeiName25No.TabStop = False
        Me.lblJigyoKazeiName25No.Text = "25"
        Me.lblJigyoKazeiName25No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTidaiYatinNo
        '
        Me.lblTidaiYatinNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblTidaiYatinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTidaiYatinNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTidaiYatinNo.IsEllipse = True
        Me.lblTidaiYatinNo.Location = New System.Drawing.Point(195, 547)
        Me.lblTidaiYatinNo.Name = "lblTidaiYatinNo"
        Me.lblTidaiYatinNo.Size = New System.Drawing.Size(14, 14)
        Me.lblTidaiYatinNo.TabIndex = 968
        Me.lblTidaiYatinNo.TabStop = False
        Me.lblTidaiYatinNo.Text = "23"
        Me.lblTidaiYatinNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRisiWaribikiryoNo
        '
        Me.lblRisiWaribikiryoNo.BackColor = System.Drawing.SystemColors.Control
        Me.lblRisiWaribikiryoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRisiWaribikiryoNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblRisiWaribikiryoNo.IsEllipse = True
        Me.lblRisiWaribikiryoNo.Location = New System.Drawing.Point(194, 523)
        Me.lblRisiWaribikiryoNo.Name = "lblRisiWaribikiryoNo"
        Me.lblRisiWaribikiryoNo.Size = New System.Drawing.Size(14, 14)
        Me.lblRisiWaribikiryoNo.TabIndex = 965
        Me.lblRisiWaribikiryoNo.TabStop = False
        Me.lblRisiWaribikiryoNo.Text = "22"
        Me.lblRisiWaribikiryoNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyuryoTinginNo
        '
        Appearance31.BorderColor = System.Drawing.Color.Black
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKyuryoTinginNo.Appearance = Appearance31
        Me.lblKyuryoTinginNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyuryoTinginNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKyuryoTinginNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuryoTinginNo.Location = New System.Drawing.Point(184, 469)
        Me.lblKyuryoTinginNo.Name = "lblKyuryoTinginNo"
        Me.lblKyuryoTinginNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKyuryoTinginNo.Size = New System.Drawing.Size(34, 25)
        Me.lblKyuryoTinginNo.TabIndex = 960
        Me.lblKyuryoTinginNo.Text = "⑳"
        '
        'lblFukuriKoseihiNo
        '
        Appearance95.BorderColor = System.Drawing.Color.Black
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblFukuriKoseihiNo.Appearance = Appearance95
        Me.lblFukuriKoseihiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukuriKoseihiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFukuriKoseihiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukuriKoseihiNo.Location = New System.Drawing.Point(184, 445)
        Me.lblFukuriKoseihiNo.Name = "lblFukuriKoseihiNo"
        Me.lblFukuriKoseihiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFukuriKoseihiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblFukuriKoseihiNo.TabIndex = 958
        Me.lblFukuriKoseihiNo.Text = "⑲"
        '
        'lblGenkasyokyakuhiNo
        '
        Appearance96.BorderColor = System.Drawing.Color.Black
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblGenkasyokyakuhiNo.Appearance = Appearance96
        Me.lblGenkasyokyakuhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkasyokyakuhiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGenkasyokyakuhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkasyokyakuhiNo.Location = New System.Drawing.Point(184, 421)
        Me.lblGenkasyokyakuhiNo.Name = "lblGenkasyokyakuhiNo"
        Me.lblGenkasyokyakuhiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGenkasyokyakuhiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblGenkasyokyakuhiNo.TabIndex = 951
        Me.lblGenkasyokyakuhiNo.Text = "⑱"
        '
        'lblSyomohinhiNo
        '
        Appearance97.BorderColor = System.Drawing.Color.Black
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblSyomohinhiNo.Appearance = Appearance97
        Me.lblSyomohinhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyomohinhiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSyomohinhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyomohinhiNo.Location = New System.Drawing.Point(184, 397)
        Me.lblSyomohinhiNo.Name = "lblSyomohinhiNo"
        Me.lblSyomohinhiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSyomohinhiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblSyomohinhiNo.TabIndex = 956
        Me.lblSyomohinhiNo.Text = "⑰"
        '
        'lblShuzenhiNo
        '
        Appearance98.BorderColor = System.Drawing.Color.Black
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblShuzenhiNo.Appearance = Appearance98
        Me.lblShuzenhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuzenhiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuzenhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenhiNo.Location = New System.Drawing.Point(184, 373)
        Me.lblShuzenhiNo.Name = "lblShuzenhiNo"
        Me.lblShuzenhiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShuzenhiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblShuzenhiNo.TabIndex = 954
        Me.lblShuzenhiNo.Text = "⑯"
        '
        'lblSongaiHokenryoNo
        '
        Appearance99.BorderColor = System.Drawing.Color.Black
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblSongaiHokenryoNo.Appearance = Appearance99
        Me.lblSongaiHokenryoNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSongaiHokenryoNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSongaiHokenryoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSongaiHokenryoNo.Location = New System.Drawing.Point(184, 349)
        Me.lblSongaiHokenryoNo.Name = "lblSongaiHokenryoNo"
        Me.lblSongaiHokenryoNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSongaiHokenryoNo.Size = New System.Drawing.Size(34, 25)
        Me.lblSongaiHokenryoNo.TabIndex = 952
        Me.lblSongaiHokenryoNo.Text = "⑮"
        '
        'lblSettaiKosaihiNo
        '
        Appearance100.BorderColor = System.Drawing.Color.Black
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblSettaiKosaihiNo.Appearance = Appearance100
        Me.lblSettaiKosaihiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSettaiKosaihiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSettaiKosaihiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSettaiKosaihiNo.Location = New System.Drawing.Point(184, 325)
        Me.lblSettaiKosaihiNo.Name = "lblSettaiKosaihiNo"
        Me.lblSettaiKosaihiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSettaiKosaihiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblSettaiKosaihiNo.TabIndex = 947
        Me.lblSettaiKosaihiNo.Text = "⑭"
        '
        'lblKokokuSendenhiNo
        '
        Appearance101.BorderColor = System.Drawing.Color.Black
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblKokokuSendenhiNo.Appearance = Appearance101
        Me.lblKokokuSendenhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokokuSendenhiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKokokuSendenhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokokuSendenhiNo.Location = New System.Drawing.Point(184, 301)
        Me.lblKokokuSendenhiNo.Name = "lblKokokuSendenhiNo"
        Me.lblKokokuSendenhiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKokokuSendenhiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblKokokuSendenhiNo.TabIndex = 946
        Me.lblKokokuSendenhiNo.Text = "⑬"
        '
        'lblTsusinhiNo
        '
        Appearance102.BorderColor = System.Drawing.Color.Black
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblTsusinhiNo.Appearance = Appearance102
        Me.lblTsusinhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsusinhiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsusinhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusinhiNo.Location = New System.Drawing.Point(184, 277)
        Me.lblTsusinhiNo.Name = "lblTsusinhiNo"
        Me.lblTsusinhiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTsusinhiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblTsusinhiNo.TabIndex = 944
        Me.lblTsusinhiNo.Text = "⑫"
        '
        'lblRyohiKotsuhiNo
        '
        Appearance103.BorderColor = System.Drawing.Color.Black
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblRyohiKotsuhiNo.Appearance = Appearance103
        Me.lblRyohiKotsuhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRyohiKotsuhiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRyohiKotsuhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRyohiKotsuhiNo.Location = New System.Drawing.Point(184, 253)
        Me.lblRyohiKotsuhiNo.Name = "lblRyohiKotsuhiNo"
        Me.lblRyohiKotsuhiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRyohiKotsuhiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblRyohiKotsuhiNo.TabIndex = 938
        Me.lblRyohiKotsuhiNo.Text = "⑪"
        '
        'lblSuidoKonetsuhiNo
        '
        Appearance104.BorderColor = System.Drawing.Color.Black
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblSuidoKonetsuhiNo.Appearance = Appearance104
        Me.lblSuidoKonetsuhiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSuidoKonetsuhiNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSuidoKonetsuhiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuidoKonetsuhiNo.Location = New System.Drawing.Point(184, 229)
        Me.lblSuidoKonetsuhiNo.Name = "lblSuidoKonetsuhiNo"
        Me.lblSuidoKonetsuhiNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSuidoKonetsuhiNo.Size = New System.Drawing.Size(34, 25)
        Me.lblSuidoKonetsuhiNo.TabIndex = 942
        Me.lblSuidoKonetsuhiNo.Text = "⑩"
        '
        'lblNidukuriUntinNo
        '
        Appearance105.BorderColor = System.Drawing.Color.Black
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblNidukuriUntinNo.Appearance = Appearance105
        Me.lblNidukuriUntinNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNidukuriUntinNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNidukuriUntinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNidukuriUntinNo.Location = New System.Drawing.Point(184, 205)
        Me.lblNidukuriUntinNo.Name = "lblNidukuriUntinNo"
        Me.lblNidukuriUntinNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNidukuriUntinNo.Size = New System.Drawing.Size(34, 25)
        Me.lblNidukuriUntinNo.TabIndex = 940
        Me.lblNidukuriUntinNo.Text = "⑨"
        '
        'lblSozeikokaNo
        '
        Appearance106.BorderColor = System.Drawing.Color.Black
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblSozeikokaNo.Appearance = Appearance106
        Me.lblSozeikokaNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSozeikokaNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSozeikokaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeikokaNo.Location = New System.Drawing.Point(184, 181)
        Me.lblSozeikokaNo.Name = "lblSozeikokaNo"
        Me.lblSozeikokaNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSozeikokaNo.Size = New System.Drawing.Size(34, 25)
        Me.lblSozeikokaNo.TabIndex = 938
        Me.lblSozeikokaNo.Text = "⑧"
        '
        'lblKeihi
        '
        Appearance29.BorderColor = System.Drawing.Color.Black
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKeihi.Appearance = Appearance29
        Me.lblKeihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeihi.Location = New System.Drawing.Point(4, 181)
        Me.lblKeihi.Name = "lblKeihi"
        Me.lblKeihi.Size = New System.Drawing.Size(32, 601)
        Me.lblKeihi.TabIndex = 922
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedBottom
        Me.JalnorexLine36.Location = New System.Drawing.Point(544, 159)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine36.TabIndex = 918
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedBottom
        Me.JalnorexLine35.Location = New System.Drawing.Point(381, 159)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine35.TabIndex = 917
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedBottom
        Me.JalnorexLine34.Location = New System.Drawing.Point(544, 135)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine34.TabIndex = 916
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedBottom
        Me.JalnorexLine33.Location = New System.Drawing.Point(381, 135)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine33.TabIndex = 915
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedBottom
        Me.JalnorexLine32.Location = New System.Drawing.Point(381, 112)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine32.TabIndex = 914
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DottedBottom
        Me.JalnorexLine27.Location = New System.Drawing.Point(382, 40)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(160, 21)
        Me.JalnorexLine27.TabIndex = 895
        Me.JalnorexLine27.TabStop = False
        '
        'txtJigyoKazei7A
        '
        Me.txtJigyoKazei7A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei7A.Buttons.Clear()
        Me.txtJigyoKazei7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoKazei7A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyoKazei7A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoKazei7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei7A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoKazei7A.Location = New System.Drawing.Point(219, 159)
        Me.txtJigyoKazei7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtJigyoKazei7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtJigyoKazei7A.Name = "txtJigyoKazei7A"
        Me.txtJigyoKazei7A.ReadOnly = True
        Me.txtJigyoKazei7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazei7A.Size = New System.Drawing.Size(160, 21)
    End Sub
End Class
