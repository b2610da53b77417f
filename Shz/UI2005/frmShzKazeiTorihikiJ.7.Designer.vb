Partial Class frmShzKazeiTorihikiJ
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます.  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance53A As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine131)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku5A)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine132)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku4C)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine121)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku4B)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine122)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku4A)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine123)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku3C)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine124)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku3B)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine125)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku3A)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine126)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine117)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine118)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku2B)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine119)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku2A)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine120)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku2C)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine114)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku1B)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine115)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku1A)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine116)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku1C)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine111)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKasidaorekinB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine112)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKasidaorekinA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine113)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine107)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine108)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtRisiWaribikiryoB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine109)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtRisiWaribikiryoA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine110)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtTidaiYatinC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine8)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtTidaiYatinB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine9)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtTidaiYatinA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine26)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtGaityuKotinC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine104)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtGaityuKotinB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine105)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtGaityuKotinA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine106)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine100)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine101)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtGenkasyokyakuhiB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine102)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtGenkasyokyakuhiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine103)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtFukuriKoseihiB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine97)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtFukuriKoseihiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine96)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine92)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine93)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtFukuriKoseihiC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine94)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKyuryoTinginA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine95)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine88)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine89)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSyomohinhiC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine90)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSyomohinhiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine91)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine84)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine85)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtShuzenhiC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine86)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtShuzenhiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine87)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKyuryoTinginB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine82)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSongaiHokenryoA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine83)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSettaiKosaihiC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine78)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSettaiKosaihiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine79)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine74)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine75)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKokokuSendenhiC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine73)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKokokuSendenhiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine72)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtTsusinhiC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine69)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtTsusinhiB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine70)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtTsusinhiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine71)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtRyohiKotsuhiC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine66)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtRyohiKotsuhiB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine67)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtRyohiKotsuhiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine68)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSuidoKonetsuhiC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine65)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSuidoKonetsuhiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine63)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtNidukuriUntinC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtNidukuriUntinB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtNidukuriUntinA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine60)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine61)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine62)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSozeikokaC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSozeikokaB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSozeikokaA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine59)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine58)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine57)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblKeihiTotal)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel32)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel31)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine51)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine52)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel24)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel30)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel29)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel28)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel27)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel26)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel25)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel23)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel22)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel20)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel19)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel18)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel17)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel16)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel15)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel14)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel13)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel12)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel11)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel10)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel9)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel8)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.ExpenseLabel)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine36)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine35)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine34)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine33)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine32)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine27)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSasihikiKingaku1A)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSasihikiGenkaA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKimatsuTanaA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtUriageGenkaShoKeiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSiireKingakuB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSiireKingakuA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSiireKingakuC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKishuTanaA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtUriageKingakuC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtUriageKingakuB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtUriageKingakuA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine29)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine25)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine23)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine20)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine18)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine16)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine17)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine12)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine13)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine11)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine7)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine4)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine5)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine3)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine1)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblEnC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblEnB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblEnA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel7)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel6)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel5)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel4)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel3)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel2)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel1)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblUriageKingaku)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblUriageGenka)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine50)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine49)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine48)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine47)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine46)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine45)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine44)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine43)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine42)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine41)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine30)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine6)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine40)
        Me.pnlKazeiTorihikiJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKazeiTorihikiJ.Location = New System.Drawing.Point(48, 133)
        Me.pnlKazeiTorihikiJ.Name = "pnlKazeiTorihikiJ"
        Me.pnlKazeiTorihikiJ.Size = New System.Drawing.Size(728, 354)
        Me.pnlKazeiTorihikiJ.TabIndex = 0
        'RowNumberLabel21
        Me.RowNumberLabel21.BackColor = System.Drawing.SystemColors.Control
        Me.RowNumberLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumberLabel21.IsEllipse = True
        Me.RowNumberLabel21.Location = New System.Drawing.Point(194, 499)
        Me.RowNumberLabel21.Name = "RowNumberLabel21"
        Me.RowNumberLabel21.Size = New System.Drawing.Size(14, 14)
        Me.RowNumberLabel21.TabIndex = 962
        Me.RowNumberLabel21.TabStop = False
        Me.RowNumberLabel21.Text = "21"
        Me.RowNumberLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'JalnorexLine80
        Me.JalnorexLine80.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine80.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus90
        Me.JalnorexLine80.Location = New System.Drawing.Point(4, 157)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(1, 24)
        Me.JalnorexLine80.TabIndex = 1193
        Me.JalnorexLine80.TabStop = False
        'lblZappi
        appearance34.BorderColor = System.Drawing.Color.Black
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblZappi.Appearance = appearance34
        Me.lblZappi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZappi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZappi.JustifyFull = True
        Me.lblZappi.Location = New System.Drawing.Point(44, 738)
        Me.lblZappi.Name = "lblZappi"
        Me.lblZappi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZappi.Size = New System.Drawing.Size(133, 15)
        Me.lblZappi.TabIndex = 987
        Me.lblZappi.Text = "雑　　　　　  費"
        'JalnorexLine160
        Me.JalnorexLine160.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine160.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine160.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine160.Location = New System.Drawing.Point(35, 61)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine160.TabIndex = 1240
        Me.JalnorexLine160.TabStop = False
        'lblKishuTana
        appearance35.BorderColor = System.Drawing.Color.Black
        appearance35.TextHAlignAsString = "Center"
        appearance35.TextVAlignAsString = "Middle"
        Me.lblKishuTana.Appearance = appearance35
        Me.lblKishuTana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKishuTana.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKishuTana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuTana.JustifyFull = True
        Me.lblKishuTana.Location = New System.Drawing.Point(44, 39)
        Me.lblKishuTana.Name = "lblKishuTana"
        Me.lblKishuTana.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKishuTana.Size = New System.Drawing.Size(133, 20)
        Me.lblKishuTana.TabIndex = 843
        Me.lblKishuTana.Text = "期首商品棚卸高"
        'JalnorexLine159
        Me.JalnorexLine159.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine159.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine159.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine159.Location = New System.Drawing.Point(35, 85)
        Me.JalnorexLine159.Name = "JalnorexLine159"
        Me.JalnorexLine159.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine159.TabIndex = 1239
        Me.JalnorexLine159.TabStop = False
        'JalnorexLine158
        Me.JalnorexLine158.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine158.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine158.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine158.Location = New System.Drawing.Point(35, 109)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine158.TabIndex = 1238
        Me.JalnorexLine158.TabStop = False
        'lblSiireKingaku
        appearance53.BorderColor = System.Drawing.Color.Black
        appearance53.TextHAlignAsString = "Center"
        appearance53.TextVAlignAsString = "Middle"
        Me.lblSiireKingaku.Appearance = appearance53
        Me.lblSiireKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSiireKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSiireKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiireKingaku.JustifyFull = True
        Me.lblSiireKingaku.Location = New System.Drawing.Point(44, 64)
        Me.lblSiireKingaku.Name = "lblSiireKingaku"
        Me.lblSiireKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSiireKingaku.Size = New System.Drawing.Size(133, 20)
        Me.lblSiireKingaku.TabIndex = 844
        Me.lblSiireKingaku.Text = "仕入金額"
        'lblUriageGenkaShoKei
        appearance51.BorderColor = System.Drawing.Color.Black
        appearance51.TextHAlignAsString = "Center"
        appearance51.TextVAlignAsString = "Middle"
        Me.lblUriageGenkaShoKei.Appearance = appearance51
        Me.lblUriageGenkaShoKei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUriageGenkaShoKei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUriageGenkaShoKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageGenkaShoKei.JustifyFull = True
        Me.lblUriageGenkaShoKei.Location = New System.Drawing.Point(44, 88)
        Me.lblUriageGenkaShoKei.Name = "lblUriageGenkaShoKei"
        Me.lblUriageGenkaShoKei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUriageGenkaShoKei.Size = New System.Drawing.Size(133, 20)
        Me.lblUriageGenkaShoKei.TabIndex = 845
        Me.lblUriageGenkaShoKei.Text = "小計"
        'JalnorexLine154
        Me.JalnorexLine154.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine154.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine154.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine154.Location = New System.Drawing.Point(35, 133)
        Me.JalnorexLine154.Name = "JalnorexLine154"
        Me.JalnorexLine154.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine154.TabIndex = 1237
        Me.JalnorexLine154.TabStop = False
        'lblKimatsuTana
        appearance53A.BorderColor = System.Drawing.Color.Black
        appearance53A.TextHAlignAsString = "Center"
        appearance53A.TextVAlignAsString = "Middle"
        Me.lblKimatsuTana.Appearance = appearance53A
        Me.lblKimatsuTana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKimatsuTana.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuTana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuTana.JustifyFull = True
        Me.lblKimatsuTana.Location = New System.Drawing.Point(44, 112)
        Me.lblKimatsuTana.Name = "lblKimatsuTana"
        Me.lblKimatsuTana.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKimatsuTana.Size = New System.Drawing.Size(133, 20)
        Me.lblKimatsuTana.TabIndex = 847
        Me.lblKimatsuTana.Text = "期末商品棚卸高"
        'JalnorexLine153
        Me.JalnorexLine153.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine153.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine153.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine153.Location = New System.Drawing.Point(35, 157)
        Me.JalnorexLine153.Name = "JalnorexLine153"
        Me.JalnorexLine153.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine153.TabIndex = 1236
        Me.JalnorexLine153.TabStop = False
        'lblSasihikiGenka
        appearance49.BorderColor = System.Drawing.Color.Black
        appearance49.TextHAlignAsString = "Center"
        appearance49.TextVAlignAsString = "Middle"
        Me.lblSasihikiGenka.Appearance = appearance49
        Me.lblSasihikiGenka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikiGenka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSasihikiGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikiGenka.JustifyFull = True
        Me.lblSasihikiGenka.Location = New System.Drawing.Point(44, 136)
        Me.lblSasihikiGenka.Name = "lblSasihikiGenka"
        Me.lblSasihikiGenka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSasihikiGenka.Size = New System.Drawing.Size(133, 20)
        Me.lblSasihikiGenka.TabIndex = 848
        Me.lblSasihikiGenka.Text = "差　引　原　価"
        'JalnorexLine150
        Me.JalnorexLine150.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine150.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine150.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine150.Location = New System.Drawing.Point(35, 181)
        Me.JalnorexLine150.Name = "JalnorexLine150"
        Me.JalnorexLine150.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine150.TabIndex = 1235
        Me.JalnorexLine150.TabStop = False
        'lblSasihikiKingaku1
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblSasihikiKingaku1.Appearance = appearance2
        Me.lblSasihikiKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikiKingaku1.JustifyFull = True
        Me.lblSasihikiKingaku1.Location = New System.Drawing.Point(10, 160)
        Me.lblSasihikiKingaku1.Name = "lblSasihikiKingaku1"
        Me.lblSasihikiKingaku1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSasihikiKingaku1.Size = New System.Drawing.Size(166, 20)
        Me.lblSasihikiKingaku1.TabIndex = 849
        Me.lblSasihikiKingaku1.Text = "差　引　金　額"
        'TaxAdjustmentLabel
        appearance3.BorderColor = System.Drawing.Color.Black
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.TaxAdjustmentLabel.Appearance = appearance3
        Me.TaxAdjustmentLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TaxAdjustmentLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.TaxAdjustmentLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxAdjustmentLabel.JustifyFull = True
        Me.TaxAdjustmentLabel.Location = New System.Drawing.Point(44, 184)
        Me.TaxAdjustmentLabel.Name = "TaxAdjustmentLabel"
        Me.TaxAdjustmentLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TaxAdjustmentLabel.Size = New System.Drawing.Size(133, 20)
        Me.TaxAdjustmentLabel.TabIndex = 923
        Me.TaxAdjustmentLabel.Text = "租　税　公　課"
        'JalnorexLine149
        Me.JalnorexLine149.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine149.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine149.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine149.Location = New System.Drawing.Point(35, 205)
        Me.JalnorexLine149.Name = "JalnorexLine149"
        Me.JalnorexLine149.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine149.TabIndex = 1234
        Me.JalnorexLine149.TabStop = False
        'JalnorexLine148
        Me.JalnorexLine148.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine148.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine148.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine148.Location = New System.Drawing.Point(35, 229)
        Me.JalnorexLine148.Name = "JalnorexLine148"
        Me.JalnorexLine148.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine148.TabIndex = 1233
        Me.JalnorexLine148.TabStop = False
        'lblNidukuriUntin
        appearance4.BorderColor = System.Drawing.Color.Black
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblNidukuriUntin.Appearance = appearance4
        Me.lblNidukuriUntin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNidukuriUntin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNidukuriUntin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNidukuriUntin.JustifyFull = True
        Me.lblNidukuriUntin.Location = New System.Drawing.Point(44, 208)
        Me.lblNidukuriUntin.Name = "lblNidukuriUntin"
        Me.lblNidukuriUntin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNidukuriUntin.Size = New System.Drawing.Size(133, 20)
        Me.lblNidukuriUntin.TabIndex = 937
        Me.lblNidukuriUntin.Text = "荷 造　運　賃"
        'JalnorexLine147
        Me.JalnorexLine147.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine147.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine147.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine147.Location = New System.Drawing.Point(35, 253)
        Me.JalnorexLine147.Name = "JalnorexLine147"
        Me.JalnorexLine147.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine147.TabIndex = 1232
        Me.JalnorexLine147.TabStop = False
        'lblSuidoKonetsuhi
        appearance5.BorderColor = System.Drawing.Color.Black
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblSuidoKonetsuhi.Appearance = appearance5
        Me.lblSuidoKonetsuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSuidoKonetsuhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSuidoKonetsuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuidoKonetsuhi.JustifyFull = True
        Me.lblSuidoKonetsuhi.Location = New System.Drawing.Point(44, 232)
        Me.lblSuidoKonetsuhi.Name = "lblSuidoKonetsuhi"
        Me.lblSuidoKonetsuhi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSuidoKonetsuhi.Size = New System.Drawing.Size(133, 20)
        Me.lblSuidoKonetsuhi.TabIndex = 939
        Me.lblSuidoKonetsuhi.Text = "水 道 光 熱 費"
        'JalnorexLine146
        Me.JalnorexLine146.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine146.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine146.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine146.Location = New System.Drawing.Point(35, 277)
        Me.JalnorexLine146.Name = "JalnorexLine146"
        Me.JalnorexLine146.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine146.TabIndex = 1231
        Me.JalnorexLine146.TabStop = False
        'TravelTransportCostLabel
        appearance6.BorderColor = System.Drawing.Color.Black
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.TravelTransportCostLabel.Appearance = appearance6
        Me.TravelTransportCostLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TravelTransportCostLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.TravelTransportCostLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TravelTransportCostLabel.JustifyFull = True
        Me.TravelTransportCostLabel.Location = New System.Drawing.Point(44, 256)
        Me.TravelTransportCostLabel.Name = "TravelTransportCostLabel"
        Me.TravelTransportCostLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TravelTransportCostLabel.Size = New System.Drawing.Size(133, 20)
        Me.TravelTransportCostLabel.TabIndex = 941
        Me.TravelTransportCostLabel.Text = "旅 費 交 通 費"
        'JalnorexLine145
        Me.JalnorexLine145.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine145.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine145.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Minus180
        Me.JalnorexLine145.Location = New System.Drawing.Point(35, 301)
        Me.JalnorexLine145.Name = "JalnorexLine145"
        Me.JalnorexLine145.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine145.TabIndex = 1230
        Me.JalnorexLine145.TabStop = False
        'lblTsusinhi
        appearance7.BorderColor = System.Drawing.Color.Black
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblTsusinhi.Appearance = appearance7
        Me.lblTsusinhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsusinhi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsusinhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusinhi.JustifyFull = True
        Me.lblTsusinhi.Location = New System.Drawing.Point(44, 280)
        Me.lblTsusinhi.Name = "lblTsusinhi"
    End Sub

End Class
