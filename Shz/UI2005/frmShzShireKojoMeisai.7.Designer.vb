Partial Public Class frmShzShireKojoMeisai
    Inherits frmShzTreePageBase

    '''<summary>
    '''デザイナー サポート メソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblSyokeiJ2
        '
        Me.lblSyokeiJ2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokeiJ2.JustifyFull = True
        Me.lblSyokeiJ2.Location = New System.Drawing.Point(41, 204)
        Me.lblSyokeiJ2.Name = "lblSyokeiJ2"
        Me.lblSyokeiJ2.Size = New System.Drawing.Size(178, 14)
        Me.lblSyokeiJ2.TabIndex = 11
        Me.lblSyokeiJ2.Text = "（①＋②＋③）"
        '
        'lblSyokeiJ1
        '
        Me.lblSyokeiJ1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyokeiJ1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyokeiJ1.JustifyFull = True
        Me.lblSyokeiJ1.Location = New System.Drawing.Point(51, 186)
        Me.lblSyokeiJ1.Name = "lblSyokeiJ1"
        Me.lblSyokeiJ1.Size = New System.Drawing.Size(160, 14)
        Me.lblSyokeiJ1.TabIndex = 10
        Me.lblSyokeiJ1.Text = "小計"
        '
        'lblShutokugaku1
        '
        Me.lblShutokugaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShutokugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokugaku1.JustifyFull = True
        Me.lblShutokugaku1.Location = New System.Drawing.Point(40, 162)
        Me.lblShutokugaku1.Name = "lblShutokugaku1"
        Me.lblShutokugaku1.Size = New System.Drawing.Size(178, 14)
        Me.lblShutokugaku1.TabIndex = 9
        Me.lblShutokugaku1.Text = "取得価額"
        '
        'lblKoteisisan1
        '
        Me.lblKoteisisan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoteisisan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteisisan1.JustifyFull = True
        Me.lblKoteisisan1.Location = New System.Drawing.Point(40, 145)
        Me.lblKoteisisan1.Name = "lblKoteisisan1"
        Me.lblKoteisisan1.Size = New System.Drawing.Size(178, 14)
        Me.lblKoteisisan1.TabIndex = 8
        Me.lblKoteisisan1.Text = "固定資産等の"
        '
        'lblSeihinGenka
        '
        Me.lblSeihinGenka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeihinGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeihinGenka.JustifyFull = True
        Me.lblSeihinGenka.Location = New System.Drawing.Point(38, 83)
        Me.lblSeihinGenka.Name = "lblSeihinGenka"
        Me.lblSeihinGenka.Size = New System.Drawing.Size(178, 14)
        Me.lblSeihinGenka.TabIndex = 7
        Me.lblSeihinGenka.Text = "（製品製造原価）"
        '
        'lblSiireKingaku1
        '
        Me.lblSiireKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSiireKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSiireKingaku1.JustifyFull = True
        Me.lblSiireKingaku1.Location = New System.Drawing.Point(40, 67)
        Me.lblSiireKingaku1.Name = "lblSiireKingaku1"
        Me.lblSiireKingaku1.Size = New System.Drawing.Size(178, 14)
        Me.lblSiireKingaku1.TabIndex = 6
        Me.lblSiireKingaku1.Text = "仕入金額"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine5.Location = New System.Drawing.Point(31, 180)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(197, 52)
        Me.JalnorexLine5.TabIndex = 5
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine4.Location = New System.Drawing.Point(31, 141)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(197, 40)
        Me.JalnorexLine4.TabIndex = 4
        Me.JalnorexLine4.TabStop = False
        '
        'lblHitsuyoKeihi1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHitsuyoKeihi1.Appearance = Appearance1
        Me.lblHitsuyoKeihi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHitsuyoKeihi1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHitsuyoKeihi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHitsuyoKeihi1.JustifyFull = True
        Me.lblHitsuyoKeihi1.JustifyPaddingLeft = 10
        Me.lblHitsuyoKeihi1.JustifyPaddingRight = 10
        Me.lblHitsuyoKeihi1.Location = New System.Drawing.Point(31, 102)
        Me.lblHitsuyoKeihi1.Name = "lblHitsuyoKeihi1"
        Me.lblHitsuyoKeihi1.Size = New System.Drawing.Size(197, 40)
        Me.lblHitsuyoKeihi1.TabIndex = 3
        Me.lblHitsuyoKeihi1.Text = "必要経費"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine3.Location = New System.Drawing.Point(31, 63)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(197, 40)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'lblJigyoShotoku
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoShotoku.Appearance = Appearance2
        Me.lblJigyoShotoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku.Location = New System.Drawing.Point(0, 63)
        Me.lblJigyoShotoku.Name = "lblJigyoShotoku"
        Me.lblJigyoShotoku.Size = New System.Drawing.Size(32, 169)
        Me.lblJigyoShotoku.TabIndex = 1
        Me.lblJigyoShotoku.Text = "事業所得"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 620)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(228, 32)
        Me.JalnorexLine53.TabIndex = 94
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine54.Location = New System.Drawing.Point(0, 651)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(228, 33)
        Me.JalnorexLine54.TabIndex = 95
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine55.Location = New System.Drawing.Point(227, 620)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(80, 64)
        Me.JalnorexLine55.TabIndex = 97
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine61.Location = New System.Drawing.Point(111, 760)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(188, 50)
        Me.JalnorexLine61.TabIndex = 108
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine81.LineWidth = 2
        Me.JalnorexLine81.Location = New System.Drawing.Point(0, 991)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(657, 78)
        Me.JalnorexLine81.TabIndex = 129
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine82.LineWidth = 2
        Me.JalnorexLine82.Location = New System.Drawing.Point(0, 720)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(808, 238)
        Me.JalnorexLine82.TabIndex = 130
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine83.LineWidth = 2
        Me.JalnorexLine83.Location = New System.Drawing.Point(0, 619)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(674, 66)
        Me.JalnorexLine83.TabIndex = 131
        Me.JalnorexLine83.TabStop = False
        '
        'lblKamoku
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = Appearance3
        Me.lblKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.Location = New System.Drawing.Point(0, 24)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(258, 40)
        Me.lblKamoku.TabIndex = 0
        Me.lblKamoku.Text = "科　　目"
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine84.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine84.LineWidth = 2
        Me.JalnorexLine84.Location = New System.Drawing.Point(0, 23)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(811, 561)
        Me.JalnorexLine84.TabIndex = 132
        Me.JalnorexLine84.TabStop = False
        '
        'lblKeiriHoushiki
        '
        Me.lblKeiriHoushiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriHoushiki.Location = New System.Drawing.Point(176, 4)
        Me.lblKeiriHoushiki.Name = "lblKeiriHoushiki"
        Me.lblKeiriHoushiki.Size = New System.Drawing.Size(224, 16)
        Me.lblKeiriHoushiki.TabIndex = 64
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance4
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 0
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(712, 56)
        Me.lblKoteiGuide.TabIndex = 0
        '
        'lblShinChuki
        '
        Appearance5.ForeColor = System.Drawing.Color.Red
        Appearance5.ForeColorDisabled = System.Drawing.Color.Red
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShinChuki.Appearance = Appearance5
        Me.lblShinChuki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinChuki.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinChuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinChuki.Location = New System.Drawing.Point(16, 33)
        Me.lblShinChuki.Name = "lblShinChuki"
        Me.lblShinChuki.Size = New System.Drawing.Size(456, 40)
        Me.lblShinChuki.TabIndex = 71
        Me.lblShinChuki.Text = "「消費税の還付申告に関する明細書(新様式)」を使用する際は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "【帳表様式選択】画面にて設定をおこなってください。"
        '
        'frmShzShireKojoMeisai
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblShinChuki)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lblKojinJigyosha)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmShzShireKojoMeisai"
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblKojinJigyosha, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblShinChuki, 0)
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.txtShutokuKakaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKakaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKakaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKakaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo12Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo11Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo11Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo11I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo13Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo10Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo10Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo10I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo9Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo9Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo9I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo8Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo8Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo8I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo7Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo7Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo7I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo6Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo6Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo6I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo5Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo4Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo4Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo4I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo3Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo3Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo3I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo2Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo5Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo5I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo2Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo2I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSiireKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKoteiSisan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSonota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo1Ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo1Kazeishiire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiireKojo1I, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
