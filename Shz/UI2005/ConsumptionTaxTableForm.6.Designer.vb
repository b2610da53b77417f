Partial Class frmShz10PerT05x01x
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.TabIndex = 2060
        Me.JalnorexLine7.TabStop = False

        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left1
        Me.JalnorexLine8.Location = New System.Drawing.Point(897, 217)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(209, 80)
        Me.JalnorexLine8.TabIndex = 2061
        Me.JalnorexLine8.TabStop = False

        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left1
        Me.JalnorexLine9.Location = New System.Drawing.Point(897, 297)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(209, 80)
        Me.JalnorexLine9.TabIndex = 2062
        Me.JalnorexLine9.TabStop = False

        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left1
        Me.JalnorexLine10.Location = New System.Drawing.Point(897, 377)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(209, 79)
        Me.JalnorexLine10.TabIndex = 2063
        Me.JalnorexLine10.TabStop = False


        '********************************************** pnlInput1 **********************************************
        '
        'pnlInput1
        '
        Me.pnlInput1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput1.Controls.Add(Me.txtFromKazeiKikan)
        Me.pnlInput1.Controls.Add(Me.txtToTaishoKikan)
        Me.pnlInput1.Controls.Add(Me.txtFromTaishoKikan)
        Me.pnlInput1.Controls.Add(Me.lblTaishoKikan2)
        Me.pnlInput1.Controls.Add(Me.txtToKazeiKikan)
        Me.pnlInput1.Controls.Add(Me.lblName)
        Me.pnlInput1.Controls.Add(Me.txtName)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine11)
        Me.pnlInput1.Controls.Add(Me.lblKazeiKikan2)
        Me.pnlInput1.Controls.Add(Me.lblTaishoKikan1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine17)
        Me.pnlInput1.Controls.Add(Me.lblKazeiKikan1)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine28)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine29)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine30)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine31)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine32)
        Me.pnlInput1.Controls.Add(Me.JalnorexLine33)
        Me.pnlInput1.Location = New System.Drawing.Point(1, 0)
        Me.pnlInput1.Name = "pnlInput1"
        Me.pnlInput1.Size = New System.Drawing.Size(1107, 56)
        Me.pnlInput1.TabIndex = 1
        '
        'txtFromKazeiKikan
        '
        Me.txtFromKazeiKikan.Day = 0
        Me.txtFromKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Era = ""
        Me.txtFromKazeiKikan.EraNumber = 0
        Me.txtFromKazeiKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromKazeiKikan.Location = New System.Drawing.Point(172, 4)
        Me.txtFromKazeiKikan.Month = 0
        Me.txtFromKazeiKikan.Name = "txtFromKazeiKikan"
        Me.txtFromKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromKazeiKikan.TabIndex = 0
        Me.txtFromKazeiKikan.TabStop = False
        Me.txtFromKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtFromKazeiKikan.Year = 0
        '
        'txtToTaishoKikan
        '
        Me.txtToTaishoKikan.Day = 0
        Me.txtToTaishoKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToTaishoKikan.Era = ""
        Me.txtToTaishoKikan.EraNumber = 0
        Me.txtToTaishoKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtToTaishoKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToTaishoKikan.Location = New System.Drawing.Point(401, 31)
        Me.txtToTaishoKikan.Month = 0
        Me.txtToTaishoKikan.Name = "txtToTaishoKikan"
        Me.txtToTaishoKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToTaishoKikan.TabIndex = 3
        Me.txtToTaishoKikan.Value = New Date(CType(0, Long))
        Me.txtToTaishoKikan.Year = 0
        '
        'txtFromTaishoKikan
        '
        Me.txtFromTaishoKikan.Day = 0
        Me.txtFromTaishoKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtFromTaishoKikan.Era = ""
        Me.txtFromTaishoKikan.EraNumber = 0
        Me.txtFromTaishoKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtFromTaishoKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtFromTaishoKikan.Location = New System.Drawing.Point(172, 31)
        Me.txtFromTaishoKikan.Month = 0
        Me.txtFromTaishoKikan.Name = "txtFromTaishoKikan"
        Me.txtFromTaishoKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtFromTaishoKikan.TabIndex = 2
        Me.txtFromTaishoKikan.Value = New Date(CType(0, Long))
        Me.txtFromTaishoKikan.Year = 0
        '
        'lblTaishoKikan2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTaishoKikan2.Appearance = Appearance1
        Me.lblTaishoKikan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTaishoKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTaishoKikan2.Location = New System.Drawing.Point(358, 30)
        Me.lblTaishoKikan2.Name = "lblTaishoKikan2"
        Me.lblTaishoKikan2.Size = New System.Drawing.Size(39, 23)
        Me.lblTaishoKikan2.TabIndex = 2036
        Me.lblTaishoKikan2.Text = "～"
        '
        'txtToKazeiKikan
        '
        Me.txtToKazeiKikan.Day = 0
        Me.txtToKazeiKikan.DefaultValue = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Era = ""
        Me.txtToKazeiKikan.EraNumber = 0
        Me.txtToKazeiKikan.EraRangeDate = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtToKazeiKikan.Location = New System.Drawing.Point(401, 4)
        Me.txtToKazeiKikan.Month = 0
        Me.txtToKazeiKikan.Name = "txtToKazeiKikan"
        Me.txtToKazeiKikan.Size = New System.Drawing.Size(184, 21)
        Me.txtToKazeiKikan.TabIndex = 1
        Me.txtToKazeiKikan.TabStop = False
        Me.txtToKazeiKikan.Value = New Date(CType(0, Long))
        Me.txtToKazeiKikan.Year = 0
        '
        'lblName
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblName.Appearance = Appearance2
        Me.lblName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName.JustifyFull = True
        Me.lblName.JustifyPaddingLeft = 10
        Me.lblName.JustifyPaddingRight = 10
        Me.lblName.Location = New System.Drawing.Point(590, 2)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(159, 52)
        Me.lblName.TabIndex = 5
        Me.lblName.Text = "氏名又は名称"
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtName.DropDown = New GrapeCity.Win.Input.DropDown(Global.GrapeCity.Win.Input.ButtonPosition.Inside, False, Global.GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtName.Location = New System.Drawing.Point(752, 15)
        Me.txtName.MaxLength = 40
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.NextControl, Global.GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtName.Size = New System.Drawing.Size(351, 25)
        Me.txtName.TabIndex = 4
        Me.txtName.TabStop = False
        Me.txtName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine11.Location = New System.Drawing.Point(589, -1)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine11.TabIndex = 1941
        Me.JalnorexLine11.TabStop = False
        '
        'lblKazeiKikan2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeiKikan2.Appearance = Appearance3
        Me.lblKazeiKikan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiKikan2.Location = New System.Drawing.Point(358, 4)
        Me.lblKazeiKikan2.Name = "lblKazeiKikan2"
        Me.lblKazeiKikan2.Size = New System.Drawing.Size(39, 23)
        Me.lblKazeiKikan2.TabIndex = 1939
        Me.lblKazeiKikan2.Text = "～"
        '
        'lblTaishoKikan1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTaishoKikan1.Appearance = Appearance4
        Me.lblTaishoKikan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTaishoKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTaishoKikan1.JustifyFull = True
        Me.lblTaishoKikan1.Location = New System.Drawing.Point(2, 30)
        Me.lblTaishoKikan1.Name = "lblTaishoKikan1"
        Me.lblTaishoKikan1.Size = New System.Drawing.Size(163, 23)
        Me.lblTaishoKikan1.TabIndex = 10
        Me.lblTaishoKikan1.Text = "適用対象期間"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine17.Location = New System.Drawing.Point(749, 0)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine17.TabIndex = 54
        Me.JalnorexLine17.TabStop = False
        '
        'lblKazeiKikan1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiKikan1.Appearance = Appearance5
        Me.lblKazeiKikan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiKikan1.JustifyFull = True
        Me.lblKazeiKikan1.Location = New System.Drawing.Point(2, 4)
        Me.lblKazeiKikan1.Name = "lblKazeiKikan1"
        Me.lblKazeiKikan1.Size = New System.Drawing.Size(163, 23)
        Me.lblKazeiKikan1.TabIndex = 0
        Me.lblKazeiKikan1.Text = "課税期間"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine28.Location = New System.Drawing.Point(166, 0)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine28.TabIndex = 51
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom1
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 27)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(590, 1)
        Me.JalnorexLine29.TabIndex = 9
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine30.LineWidth = 2
        Me.JalnorexLine30.Location = New System.Drawing.Point(1105, 2)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(2, 52)
        Me.JalnorexLine30.TabIndex = 3
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom1
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(2, 54)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1105, 2)
        Me.JalnorexLine31.TabIndex = 17
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Bottom1
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1105, 2)
        Me.JalnorexLine32.TabIndex = 1
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 56)
        Me.JalnorexLine33.TabIndex = 0
        Me.JalnorexLine33.TabStop = False

        '***********************************************************************************************************


        '
        'lblUriageKbn
        '
        Me.lblUriageKbn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Top"
        Me.lblUriageKbn.Appearance = Appearance6
        Me.lblUriageKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.lblUriageKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageKbn.Location = New System.Drawing.Point(730, 25)
        Me.lblUriageKbn.Name = "lblUriageKbn"
        Me.lblUriageKbn.Size = New System.Drawing.Size(95, 22)
        Me.lblUriageKbn.TabIndex = 870
        Me.lblUriageKbn.Text = "売上区分用"

        '
        'frmShz10PerT05x01x
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblUriageKbn)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.lblTitle5)
        Me.Controls.Add(Me.lblTitle4)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.lblTitle3)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz10PerT05x01x"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle3, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.lblTitle4, 0)
        Me.Controls.SetChildIndex(Me.lblTitle5, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.lblUriageKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlBase.ResumeLayout(False)
        Me.pnlInput4.ResumeLayout(False)
        CType(Me.txtKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3.ResumeLayout(False)
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtKazeiUriageRate5_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageRate5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku6_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
