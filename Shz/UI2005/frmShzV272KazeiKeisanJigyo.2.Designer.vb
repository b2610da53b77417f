Partial Class frmShzV272KazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

#Region "■確定申告印刷のComponentInitialized"

    '-- <summary>
    '-- InitializeComponentのPart2
    '-- </summary>
    '-- <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        ' 確定申告印刷画面のInitialized
        Me.pnlMain.Controls.Add(Me.JalnorexLine134)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei32A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine135)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei31C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine127)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei31B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine128)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei31A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine129)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei29C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine130)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei29B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine131)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei29A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine132)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei28C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine121)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei28B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine122)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei28A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine123)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei27C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine124)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei27B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine125)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei27A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine126)
        Me.pnlMain.Controls.Add(Me.JalnorexLine117)
        Me.pnlMain.Controls.Add(Me.JalnorexLine118)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei26B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine119)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei26A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine120)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei26C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine114)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei25B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine115)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei25A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine116)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei25C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine111)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei24B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine112)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei24A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine113)
        Me.pnlMain.Controls.Add(Me.JalnorexLine107)
        Me.pnlMain.Controls.Add(Me.JalnorexLine108)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei22B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine109)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei22A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine110)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei23C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei23B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei23A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei21C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine104)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei21B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine105)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei21A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine106)
        Me.pnlMain.Controls.Add(Me.JalnorexLine100)
        Me.pnlMain.Controls.Add(Me.JalnorexLine101)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei18B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine102)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei18A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine103)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei19B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine97)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei19A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine96)
        Me.pnlMain.Controls.Add(Me.JalnorexLine92)
        Me.pnlMain.Controls.Add(Me.JalnorexLine93)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei19C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine94)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei20A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine95)
        Me.pnlMain.Controls.Add(Me.JalnorexLine88)
        Me.pnlMain.Controls.Add(Me.JalnorexLine89)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei17C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine90)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei17A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine91)
        Me.pnlMain.Controls.Add(Me.JalnorexLine84)
        Me.pnlMain.Controls.Add(Me.JalnorexLine85)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei16C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine86)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei16A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine87)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei20B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine82)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei15A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine83)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei14C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine78)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei14A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine79)
        Me.pnlMain.Controls.Add(Me.JalnorexLine74)
        Me.pnlMain.Controls.Add(Me.JalnorexLine75)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei13C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine73)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei13A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine72)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei12C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine69)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei12B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine70)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei12A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine71)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei11C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine66)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei11B)
        Me.pnlMain.Controls.Add(Me.JalnorexLine67)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei11A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine68)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei10C)
        Me.pnlMain.Controls.Add(Me.JalnorexLine65)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei10A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine63)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei9C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei9B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei9A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine60)
        Me.pnlMain.Controls.Add(Me.JalnorexLine61)
        Me.pnlMain.Controls.Add(Me.JalnorexLine62)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei8C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei8B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei8A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.lblKeihiTotal)
        Me.pnlMain.Controls.Add(Me.lblKeihiTotalNo)
        Me.pnlMain.Controls.Add(Me.lblZappiNo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine52)
        Me.pnlMain.Controls.Add(Me.lblKasidaoraekinNo)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazeiName30No)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazeiName29No)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazeiName28No)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazeiName27No)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazeiName26No)
        Me.pnlMain.Controls.Add(Me.lblJigyoKazeiName25No)
        Me.pnlMain.Controls.Add(Me.lblTidaiYatinNo)
        Me.pnlMain.Controls.Add(Me.lblRisiWaribikiryoNo)
        Me.pnlMain.Controls.Add(Me.lblKyuryoTinginNo)
        Me.pnlMain.Controls.Add(Me.lblFukuriKoseihiNo)
        Me.pnlMain.Controls.Add(Me.lblGenkasyokyakuhiNo)
        Me.pnlMain.Controls.Add(Me.lblSyomohinhiNo)
        Me.pnlMain.Controls.Add(Me.lblShuzenhiNo)
        Me.pnlMain.Controls.Add(Me.lblSongaiHokenryoNo)
        Me.pnlMain.Controls.Add(Me.lblSettaiKosaihiNo)
        Me.pnlMain.Controls.Add(Me.lblKokokuSendenhiNo)
        Me.pnlMain.Controls.Add(Me.lblTsusinhiNo)
        Me.pnlMain.Controls.Add(Me.lblRyohiKotsuhiNo)
        Me.pnlMain.Controls.Add(Me.lblSuidoKonetsuhiNo)
        Me.pnlMain.Controls.Add(Me.lblNidukuriUntinNo)
        Me.pnlMain.Controls.Add(Me.lblSozeikokaNo)
        Me.pnlMain.Controls.Add(Me.lblKeihi)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei7A)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei6A)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei5A)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei4A)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei3B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei3A)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei3C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei2A)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei1C)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei1B)
        Me.pnlMain.Controls.Add(Me.txtJigyoKazei1A)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.BusinessTax1CYenLabel)
        Me.pnlMain.Controls.Add(Me.BusinessTax1BYenLabel)
        Me.pnlMain.Controls.Add(Me.BusinessTax1AYenLabel)
        Me.pnlMain.Controls.Add(Me.lblSasihikiKingakuNo)
        Me.pnlMain.Controls.Add(Me.lblSasihikiGenkaNo)
        Me.pnlMain.Controls.Add(Me.lblKimatsuTanaNo)
        Me.pnlMain.Controls.Add(Me.lblUriageGenkaShoKeiNo)
        Me.pnlMain.Controls.Add(Me.lblSiireKingakuNo)
        Me.pnlMain.Controls.Add(Me.lblKishuTanaNo)
        Me.pnlMain.Controls.Add(Me.lblUriageKingakuNo)
        Me.pnlMain.Controls.Add(Me.lblUriageKingaku)
        Me.pnlMain.Controls.Add(Me.lblUriageGenka)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Controls.Add(Me.JalnorexLine48)
        Me.pnlMain.Controls.Add(Me.JalnorexLine47)
        Me.pnlMain.Controls.Add(Me.JalnorexLine46)
        Me.pnlMain.Controls.Add(Me.JalnorexLine45)
        Me.pnlMain.Controls.Add(Me.JalnorexLine44)
        Me.pnlMain.Controls.Add(Me.JalnorexLine43)
        Me.pnlMain.Controls.Add(Me.JalnorexLine42)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)

        Me.pnlMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(48, 133)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(728, 381)
        Me.pnlMain.TabIndex = 2

        'lblSasihikiKingakuEnd
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        lblSasihikiKingakuEnd.Appearance = Appearance89
        lblSasihikiKingakuEnd.BackColorInternal = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblSasihikiKingakuEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSasihikiKingakuEnd.JustifyFull = True
        lblSasihikiKingakuEnd.Location = New System.Drawing.Point(11, 786)
        lblSasihikiKingakuEnd.Name = "lblSasihikiKingakuEnd"
        lblSasihikiKingakuEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblSasihikiKingakuEnd.Size = New System.Drawing.Size(166, 20)
        lblSasihikiKingakuEnd.TabIndex = 1248
        lblSasihikiKingakuEnd.Text = "差　引　金　額"
        '
        'lblSasihikiKingakuEndNo
        '
        lblSasihikiKingakuEndNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblSasihikiKingakuEndNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSasihikiKingakuEndNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblSasihikiKingakuEndNo.IsEllipse = True
        lblSasihikiKingakuEndNo.Location = New System.Drawing.Point(194, 788)
        lblSasihikiKingakuEndNo.Name = "lblSasihikiKingakuEndNo"
        lblSasihikiKingakuEndNo.Size = New System.Drawing.Size(14, 14)
        lblSasihikiKingakuEndNo.TabIndex = 1246
        lblSasihikiKingakuEndNo.TabStop = False
        lblSasihikiKingakuEndNo.Text = "33"
        lblSasihikiKingakuEndNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        'JalnorexLine56
        '
        JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine56.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Tate
        JalnorexLine56.Location = New System.Drawing.Point(184, 782)
        JalnorexLine56.Name = "JalnorexLine56"
        JalnorexLine56.Size = New System.Drawing.Size(34, 25)
        JalnorexLine56.TabIndex = 1247
        JalnorexLine56.TabStop = False

        'txtJigyoKazei33A
        '
        txtJigyoKazei33A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtJigyoKazei33A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtJigyoKazei33A.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        txtJigyoKazei33A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtJigyoKazei33A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtJigyoKazei33A.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei33A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoKazei33A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        txtJigyoKazei33A.Location = New System.Drawing.Point(219, 784)
        txtJigyoKazei33A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        txtJigyoKazei33A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        txtJigyoKazei33A.Name = "txtJigyoKazei33A"
        txtJigyoKazei33A.ReadOnly = True
        txtJigyoKazei33A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtJigyoKazei33A.Size = New System.Drawing.Size(160, 21)
        txtJigyoKazei33A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtJigyoKazei33A.TabIndex = 1245
        txtJigyoKazei33A.TabStop = False
        txtJigyoKazei33A.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        txtJigyoKazei33A.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        txtJigyoKazei33A.Value = Nothing

        'JalnorexLine152
        '
        JalnorexLine152.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine152.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine152.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TateN
        JalnorexLine152.Location = New System.Drawing.Point(382, 783)
        JalnorexLine152.Name = "JalnorexLine152"
        JalnorexLine152.Size = New System.Drawing.Size(160, 23)
        JalnorexLine152.TabIndex = 1244
        JalnorexLine152.TabStop = False
        '
        'JalnorexLine151
        '
        JalnorexLine151.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine151.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine151.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TateN
        JalnorexLine151.Location = New System.Drawing.Point(545, 783)
        JalnorexLine151.Name = "JalnorexLine151"
        JalnorexLine151.Size = New System.Drawing.Size(160, 23)
        JalnorexLine151.TabIndex = 1243
        JalnorexLine151.TabStop = False

        'JalnorexLine157
        '
        JalnorexLine157.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine157.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Tate
        JalnorexLine157.Location = New System.Drawing.Point(217, 782)
        JalnorexLine157.Name = "JalnorexLine157"
        JalnorexLine157.Size = New System.Drawing.Size(164, 25)
        JalnorexLine157.TabIndex = 1242
        JalnorexLine157.TabStop = False

        'JalnorexLine155
        '
        JalnorexLine155.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine155.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine155.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Tate
        JalnorexLine155.Location = New System.Drawing.Point(543, 782)
        JalnorexLine155.Name = "JalnorexLine155"
        JalnorexLine155.Size = New System.Drawing.Size(164, 25)
        JalnorexLine155.TabIndex = 1241
        JalnorexLine155.TabStop = False

        'JalnorexLine161
        '
        JalnorexLine161.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine161.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine161.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Tate
        JalnorexLine161.LineWidth = 2
        JalnorexLine161.Location = New System.Drawing.Point(3, 781)
        JalnorexLine161.Name = "JalnorexLine161"
        JalnorexLine161.Size = New System.Drawing.Size(705, 27)
        JalnorexLine161.TabIndex = 837
        JalnorexLine161.TabStop = False

        'lblGaityuKotinNo
        '
        lblGaityuKotinNo.BackColor = System.Drawing.SystemColors.Control
        lblGaityuKotinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGaityuKotinNo.ForeColor = System.Drawing.SystemColors.WindowText
        lblGaityuKotinNo.IsEllipse = True
        lblGaityuKotinNo.Location = New System.Drawing.Point(194, 499)
        lblGaityuKotinNo.Name = "lblGaityuKotinNo"
        lblGaityuKotinNo.Size = New System.Drawing.Size(14, 14)
        lblGaityuKotinNo.TabIndex = 962
        lblGaityuKotinNo.TabStop = False
        lblGaityuKotinNo.Text = "21"
        lblGaityuKotinNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

        'JalnorexLine80
        '
        JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Ue
        JalnorexLine80.Location = New System.Drawing.Point(4, 157)
        JalnorexLine80.Name = "JalnorexLine80"
        JalnorexLine80.Size = New System.Drawing.Size(1, 24)
        JalnorexLine80.TabIndex = 1193
        JalnorexLine80.TabStop = False

        'lblZappi
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        lblZappi.Appearance = Appearance1
        lblZappi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblZappi.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        lblZappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZappi.JustifyFull = True
        lblZappi.Location = New System.Drawing.Point(44, 738)
        lblZappi.Name = "lblZappi"
        lblZappi.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblZappi.Size = New System.Drawing.Size(133, 15)
        lblZappi.TabIndex = 987
        lblZappi.Text = "雑　　　　　  費"

        'JalnorexLine160
        '
        JalnorexLine160.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine160.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine160.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        JalnorexLine160.Location = New System.Drawing.Point(35, 61)
        JalnorexLine160.Name = "JalnorexLine160"
        JalnorexLine160.Size = New System.Drawing.Size(149, 1)
        JalnorexLine160.TabIndex = 1240
        JalnorexLine160.TabStop = False

        'lblKishuTana
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        lblKishuTana.Appearance = Appearance2
        lblKishuTana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKishuTana.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        lblKishuTana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKishuTana.JustifyFull = True
        lblKishuTana.Location = New System.Drawing.Point(44, 39)
        lblKishuTana.Name = "lblKishuTana"
        lblKishuTana.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblKishuTana.Size = New System.Drawing.Size(133, 20)
        lblKishuTana.TabIndex = 843
        lblKishuTana.Text = "期首商品棚卸高"

        'JalnorexLine159
        '
        JalnorexLine159.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine159.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine159.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        JalnorexLine159.Location = New System.Drawing.Point(35, 85)
        JalnorexLine159.Name = "JalnorexLine159"
        JalnorexLine159.Size = New System.Drawing.Size(149, 1)
        JalnorexLine159.TabIndex = 1239
        JalnorexLine159.TabStop = False

        'JalnorexLine158
        '
        JalnorexLine158.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine158.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine158.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        JalnorexLine158.Location = New System.Drawing.Point(35, 109)
        JalnorexLine158.Name = "JalnorexLine158"
        JalnorexLine158.Size = New System.Drawing.Size(149, 1)
        JalnorexLine158.TabIndex = 1238
        JalnorexLine158.TabStop = False

        'lblSiireKingaku
        '
        Appearance85.BorderColor = System.Drawing.Color.Black
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        lblSiireKingaku.Appearance = Appearance85
        lblSiireKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblSiireKingaku.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        lblSiireKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSiireKingaku.JustifyFull = True
        lblSiireKingaku.Location = New System.Drawing.Point(44, 64)
        lblSiireKingaku.Name = "lblSiireKingaku"
        lblSiireKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblSiireKingaku.Size = New System.Drawing.Size(133, 20)
        lblSiireKingaku.TabIndex = 844
        lblSiireKingaku.Text = "仕入金額"

        'lblUriageGenkaShoKei
        '
        Appearance86.BorderColor = System.Drawing.Color.Black
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        lblUriageGenkaShoKei.Appearance = Appearance86
        lblUriageGenkaShoKei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblUriageGenkaShoKei.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        lblUriageGenkaShoKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblUriageGenkaShoKei.JustifyFull = True
        lblUriageGenkaShoKei.Location = New System.Drawing.Point(44, 88)
        lblUriageGenkaShoKei.Name = "lblUriageGenkaShoKei"
        lblUriageGenkaShoKei.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblUriageGenkaShoKei.Size = New System.Drawing.Size(133, 20)
        lblUriageGenkaShoKei.TabIndex = 845
        lblUriageGenkaShoKei.Text = "小計"

        'JalnorexLine154
        '
        JalnorexLine154.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine154.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine154.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        JalnorexLine154.Location = New System.Drawing.Point(35, 133)
        JalnorexLine154.Name = "JalnorexLine154"
        JalnorexLine154.Size = New System.Drawing.Size(149, 1)
        JalnorexLine154.TabIndex = 1237
        JalnorexLine154.TabStop = False

        'lblKimatsuTana
        '
        Appearance87.BorderColor = System.Drawing.Color.Black
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        lblKimatsuTana.Appearance = Appearance87
        lblKimatsuTana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblKimatsuTana.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        lblKimatsuTana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKimatsuTana.JustifyFull = True
        lblKimatsuTana.Location = New System.Drawing.Point(44, 112)
        lblKimatsuTana.Name = "lblKimatsuTana"
        lblKimatsuTana.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblKimatsuTana.Size = New System.Drawing.Size(133, 20)
        lblKimatsuTana.TabIndex = 847
        lblKimatsuTana.Text = "期末商品棚卸高"

        'JalnorexLine153
        '
        JalnorexLine153.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine153.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine153.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        JalnorexLine153.Location = New System.Drawing.Point(35, 157)
        JalnorexLine153.Name = "JalnorexLine153"
        JalnorexLine153.Size = New System.Drawing.Size(149, 1)
        JalnorexLine153.TabIndex = 1236
        JalnorexLine153.TabStop = False

        'lblSasihikiGenka
        '
        Appearance77.BorderColor = System.Drawing.Color.Black
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        lblSasihikiGenka.Appearance = Appearance77
        lblSasihikiGenka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblSasihikiGenka.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        lblSasihikiGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSasihikiGenka.JustifyFull = True
        lblSasihikiGenka.Location = New System.Drawing.Point(44, 136)
        lblSasihikiGenka.Name = "lblSasihikiGenka"
        lblSasihikiGenka.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblSasihikiGenka.Size = New System.Drawing.Size(133, 20)
        lblSasihikiGenka.TabIndex = 848
        lblSasihikiGenka.Text = "差　引　原　価"

        'JalnorexLine150
        '
        JalnorexLine150.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine150.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        JalnorexLine150.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Yoko
        JalnorexLine150.Location = New System.Drawing.Point(35, 181)
        JalnorexLine150.Name = "JalnorexLine150"
        JalnorexLine150.Size = New System.Drawing.Size(149, 1)
        JalnorexLine150.TabIndex = 1235
        JalnorexLine150.TabStop = False

        'lblSasihikiKingaku
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        lblSasihikiKingaku.Appearance = Appearance88
        lblSasihikiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        lblSasihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSasihikiKingaku.JustifyFull = True
        lblSasihikiKingaku.Location = New System.Drawing.Point(10, 160)
        lblSasihikiKingaku.Name = "lblSasihikiKingaku"
        lblSasihikiKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblSasihikiKingaku.Size = New System.Drawing.Size(166, 20)
        lblSasihikiKingaku.TabIndex = 849
        lblSasihikiKingaku.Text = "差　引　金　額"

    End Sub

#End Region

End Class
