Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShz8PerKazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblYen1.TabIndex = 911
        Me.lblYen1.Text = "円"
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 105)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(888, 1)
        Me.JalnorexLine16.TabIndex = 910
        Me.JalnorexLine16.TabStop = False
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Top"
        Me.lblJigyoKazei1x2.Appearance = Appearance17
        Me.lblJigyoKazei1x2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei1x2.JustifyFull = True
        Me.lblJigyoKazei1x2.JustifyPaddingLeft = 15
        Me.lblJigyoKazei1x2.JustifyPaddingRight = 15
        Me.lblJigyoKazei1x2.Location = New System.Drawing.Point(2, 86)
        Me.lblJigyoKazei1x2.Name = "lblJigyoKazei1x2"
        Me.lblJigyoKazei1x2.Size = New System.Drawing.Size(149, 20)
        Me.lblJigyoKazei1x2.TabIndex = 909
        Me.lblJigyoKazei1x2.Text = "（雑収入を含む）"
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoZei
        Me.JalnorexLine15.Location = New System.Drawing.Point(745, 0)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 1420)
        Me.JalnorexLine15.TabIndex = 904
        Me.JalnorexLine15.TabStop = False
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoZei
        Me.JalnorexLine14.Location = New System.Drawing.Point(602, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 1420)
        Me.JalnorexLine14.TabIndex = 903
        Me.JalnorexLine14.TabStop = False
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoZei
        Me.JalnorexLine13.Location = New System.Drawing.Point(459, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 1420)
        Me.JalnorexLine13.TabIndex = 902
        Me.JalnorexLine13.TabStop = False
        Me.txtJigyoKazeiName25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName25.HighlightText = True
        Me.txtJigyoKazeiName25.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName25.Location = New System.Drawing.Point(30, 1059)
        Me.txtJigyoKazeiName25.MaxLength = 16
        Me.txtJigyoKazeiName25.Name = "txtJigyoKazeiName25"
        Me.txtJigyoKazeiName25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoKazeiName25.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName25.TabIndex = 85
        Me.txtJigyoKazeiName25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazeiName25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoZei
        Me.JalnorexLine12.Location = New System.Drawing.Point(27, 105)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 206)
        Me.JalnorexLine12.TabIndex = 899
        Me.JalnorexLine12.TabStop = False
        Me.lblUriageGenka.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageGenka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUriageGenka.IsVertical = True
        Me.lblUriageGenka.Location = New System.Drawing.Point(7, 108)
        Me.lblUriageGenka.Name = "lblUriageGenka"
        Me.lblUriageGenka.Size = New System.Drawing.Size(15, 199)
        Me.lblUriageGenka.TabIndex = 898
        Me.lblUriageGenka.TabStop = False
        Me.lblUriageGenka.Text = "売上原価"
        Me.lblUriageGenka.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoZei
        Me.JalnorexLine11.Location = New System.Drawing.Point(316, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 1420)
        Me.JalnorexLine11.TabIndex = 76
        Me.JalnorexLine11.TabStop = False
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei1x3.Appearance = Appearance1
        Me.lblJigyoKazei1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei1x3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei1x3.Location = New System.Drawing.Point(152, 66)
        Me.lblJigyoKazei1x3.Name = "lblJigyoKazei1x3"
        Me.lblJigyoKazei1x3.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei1x3.TabIndex = 73
        Me.lblJigyoKazei1x3.Text = "①"
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 1420)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(888, 2)
        Me.JalnorexLine8.TabIndex = 71
        Me.JalnorexLine8.TabStop = False
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoZei
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(888, 2)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 1418)
        Me.JalnorexLine7.TabIndex = 70
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine6.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoZei
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 1422)
        Me.JalnorexLine6.TabIndex = 69
        Me.JalnorexLine6.TabStop = False
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(890, 2)
        Me.JalnorexLine5.TabIndex = 68
        Me.JalnorexLine5.TabStop = False
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Bottom"
        Me.lblJigyoKazei1x1.Appearance = Appearance34
        Me.lblJigyoKazei1x1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei1x1.JustifyFull = True
        Me.lblJigyoKazei1x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei1x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei1x1.Location = New System.Drawing.Point(2, 66)
        Me.lblJigyoKazei1x1.Name = "lblJigyoKazei1x1"
        Me.lblJigyoKazei1x1.Size = New System.Drawing.Size(149, 20)
        Me.lblJigyoKazei1x1.TabIndex = 67
        Me.lblJigyoKazei1x1.Text = "売上（収入）金額"
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoZei
        Me.JalnorexLine9.Location = New System.Drawing.Point(151, 64)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 1356)
        Me.JalnorexLine9.TabIndex = 72
        Me.JalnorexLine9.TabStop = False
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoZei
        Me.JalnorexLine10.Location = New System.Drawing.Point(173, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 1420)
        Me.JalnorexLine10.TabIndex = 74
        Me.JalnorexLine10.TabStop = False
        Me.JalnorexLine85.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine85.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VertJigyoRowFill
        Me.JalnorexLine85.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(888, 1420)
        Me.JalnorexLine85.TabIndex = 67
        Me.JalnorexLine85.TabStop = False
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 1
        Me.uclFixGuide.TabStop = False
        Me.pnlJigyoKazeiZeiTekiyoKbn.AutoScroll = True
        Me.pnlJigyoKazeiZeiTekiyoKbn.Controls.Add(Me.lblJigyoKazeiZeiTekiyoKbn)
        Me.pnlJigyoKazeiZeiTekiyoKbn.Controls.Add(Me.optJigyoKazeiZeiTekiyoKbn0)
        Me.pnlJigyoKazeiZeiTekiyoKbn.Controls.Add(Me.optJigyoKazeiZeiTekiyoKbn1)
        Me.pnlJigyoKazeiZeiTekiyoKbn.Location = New System.Drawing.Point(384, 40)
        Me.pnlJigyoKazeiZeiTekiyoKbn.Name = "pnlJigyoKazeiZeiTekiyoKbn"
        Me.pnlJigyoKazeiZeiTekiyoKbn.Size = New System.Drawing.Size(322, 23)
        Me.pnlJigyoKazeiZeiTekiyoKbn.TabIndex = 3
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlJigyoKazeiZeiTekiyoKbn)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblJigyoShotoku)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerKazeiKeisanJigyo"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoShotoku, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.pnlJigyoKazeiZeiTekiyoKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtJigyoKazei33A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei32A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei31A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei30A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei29A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei28A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei27A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei26A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei25A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei24B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei24A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei23E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei23D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei23C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei22B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei21E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei21D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei21C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei21B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei20E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei20D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei20C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei20B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei18B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei17E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei17D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei17C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei16E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei16D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei16C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei16A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei11E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei10E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei1E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazei2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoKazeiName25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlJigyoKazeiZeiTekiyoKbn.ResumeLayout(False)
        Me.pnlJigyoKazeiZeiTekiyoKbn.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
