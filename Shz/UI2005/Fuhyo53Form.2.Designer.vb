Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShzVR030Fuhyo53
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR030Fuhyo53))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTitle1
        '
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(150, 16)
        Me.lblTitle1.TabIndex = 60
        Me.lblTitle1.Text = "第４－(１２)号様式"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 1
        Me.uclFixGuide.TabStop = False
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.lblSub3x3x2x3Title)
        Me.pnlBase.Controls.Add(Me.pnlSub3x3x2x3)
        Me.pnlBase.Controls.Add(Me.pnlSub3x3x2x2)
        Me.pnlBase.Controls.Add(Me.lblSub3x3x2x2Title)
        Me.pnlBase.Controls.Add(Me.lblSub3x3x2x1Title)
        Me.pnlBase.Controls.Add(Me.lblSub3x3x2Title)
        Me.pnlBase.Controls.Add(Me.pnlSub3x3x2x1)
        Me.pnlBase.Controls.Add(Me.lblSub3x3x1Title)
        Me.pnlBase.Controls.Add(Me.lblSub3x2Comment1x2)
        Me.pnlBase.Controls.Add(Me.lblSub3x2Comment1x1)
        Me.pnlBase.Controls.Add(Me.lblSub3x3Title)
        Me.pnlBase.Controls.Add(Me.pnlSub3x3x1)
        Me.pnlBase.Controls.Add(Me.pnlSub3x2)
        Me.pnlBase.Controls.Add(Me.lblSub3x2Title)
        Me.pnlBase.Controls.Add(Me.pnlSub3x1)
        Me.pnlBase.Controls.Add(Me.lblSub3x1Title)
        Me.pnlBase.Controls.Add(Me.lblSub3Title)
        Me.pnlBase.Controls.Add(Me.pnlSub2)
        Me.pnlBase.Controls.Add(Me.lblSub2Title)
        Me.pnlBase.Controls.Add(Me.pnlSub1)
        Me.pnlBase.Controls.Add(Me.lblSub1Title)
        Me.pnlBase.Location = New System.Drawing.Point(4, 48)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(841, 463)
        Me.pnlBase.TabIndex = 0
        '
        'lblSub3x3x2x3Title
        '
        Me.lblSub3x3x2x3Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSub3x3x2x3Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3Title.Location = New System.Drawing.Point(20, 2319)
        Me.lblSub3x3x2x3Title.Name = "lblSub3x3x2x3Title"
        Me.lblSub3x3x2x3Title.Size = New System.Drawing.Size(464, 16)
        Me.lblSub3x3x2x3Title.TabIndex = 9
        Me.lblSub3x3x2x3Title.Text = "ハ 上記の計算式区分から選択した控除対象仕入税額"
        '
        'pnlSub3x3x2x3
        '
        Me.pnlSub3x3x2x3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub3x3x2x3.Controls.Add(Me.txtFhyo5_3Keisanshiki37C)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblFhyo5_3Kingaku37x4)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3Yen1)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3Yen2)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3Yen3)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblFhyo5_3Kingaku37x2MaruKigo)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblFhyo5_3Kingaku37x2)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblFhyo5_3Kingaku37x1)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblFhyo5_3Kingaku37NoMaruKigo)
        Me.pnlSub3x3x2x3.Controls.Add(Me.txtFhyo5_3Kingaku37B)
        Me.pnlSub3x3x2x3.Controls.Add(Me.txtFhyo5_3Kingaku37A)
        Me.pnlSub3x3x2x3.Controls.Add(Me.txtFhyo5_3Kingaku37C)
        Me.pnlSub3x3x2x3.Controls.Add(Me.JalnorexLine97)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3ZeiritsuC2)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3ZeiritsuC1)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3ZeiritsuB2)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3ZeiritsuB1)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3ZeiritsuA2)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3ZeiritsuA1)
        Me.pnlSub3x3x2x3.Controls.Add(Me.JalnorexLine99)
        Me.pnlSub3x3x2x3.Controls.Add(Me.JalnorexLine100)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblSub3x3x2x3Komoku)
        Me.pnlSub3x3x2x3.Controls.Add(Me.JalnorexLine101)
        Me.pnlSub3x3x2x3.Controls.Add(Me.JalnorexLine102)
        Me.pnlSub3x3x2x3.Controls.Add(Me.JalnorexLine103)
        Me.pnlSub3x3x2x3.Controls.Add(Me.JalnorexLine104)
        Me.pnlSub3x3x2x3.Controls.Add(Me.JalnorexLine105)
        Me.pnlSub3x3x2x3.Controls.Add(Me.JalnorexLine106)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblFhyo5_3Kingaku37x3)
        Me.pnlSub3x3x2x3.Controls.Add(Me.lblFhyo5_3Kingaku37No)
        Me.pnlSub3x3x2x3.Location = New System.Drawing.Point(1, 2335)
        Me.pnlSub3x3x2x3.Name = "pnlSub3x3x2x3"
        Me.pnlSub3x3x2x3.Size = New System.Drawing.Size(823, 85)
        Me.pnlSub3x3x2x3.TabIndex = 9
        '
        'txtFhyo5_3Keisanshiki37C
        '
        Me.txtFhyo5_3Keisanshiki37C.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Keisanshiki37C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Keisanshiki37C.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtFhyo5_3Keisanshiki37C.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtFhyo5_3Keisanshiki37C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_3Keisanshiki37C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Keisanshiki37C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Keisanshiki37C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFhyo5_3Keisanshiki37C.Location = New System.Drawing.Point(285, 53)
        Me.txtFhyo5_3Keisanshiki37C.MaxValue = New Decimal(New Integer() {36, 0, 0, 0})
        Me.txtFhyo5_3Keisanshiki37C.MinValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txtFhyo5_3Keisanshiki37C.Name = "txtFhyo5_3Keisanshiki37C"
        Me.txtFhyo5_3Keisanshiki37C.ReadOnly = True
        Me.txtFhyo5_3Keisanshiki37C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MovesToNext, GrapeCity.Win.Input.KeyActions.MovesToPrevious})
        Me.txtFhyo5_3Keisanshiki37C.Size = New System.Drawing.Size(38, 20)
        Me.txtFhyo5_3Keisanshiki37C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Keisanshiki37C.TabIndex = 159
        Me.txtFhyo5_3Keisanshiki37C.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtFhyo5_3Keisanshiki37C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Keisanshiki37C.Value = Nothing
        '
        'lblFhyo5_3Kingaku37x4
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku37x4.Appearance = Appearance1
        Me.lblFhyo5_3Kingaku37x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku37x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_3Kingaku37x4.JustifyFull = True
        Me.lblFhyo5_3Kingaku37x4.JustifyPaddingLeft = 1
        Me.lblFhyo5_3Kingaku37x4.JustifyPaddingRight = 1
        Me.lblFhyo5_3Kingaku37x4.Location = New System.Drawing.Point(11, 63)
        Me.lblFhyo5_3Kingaku37x4.Name = "lblFhyo5_3Kingaku37x4"
        Me.lblFhyo5_3Kingaku37x4.Size = New System.Drawing.Size(254, 20)
        Me.lblFhyo5_3Kingaku37x4.TabIndex = 10
        Me.lblFhyo5_3Kingaku37x4.Tag = ""
        Me.lblFhyo5_3Kingaku37x4.Text = "の内から選択した金額"
        '
        'lblSub3x3x2x3Yen1
        '
        Me.lblSub3x3x2x3Yen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3Yen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3Yen1.Location = New System.Drawing.Point(496, 45)
        Me.lblSub3x3x2x3Yen1.Name = "lblSub3x3x2x3Yen1"
        Me.lblSub3x3x2x3Yen1.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x2x3Yen1.TabIndex = 1800
        Me.lblSub3x3x2x3Yen1.Text = "円"
        '
        'lblSub3x3x2x3Yen2
        '
        Me.lblSub3x3x2x3Yen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3Yen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3Yen2.Location = New System.Drawing.Point(651, 45)
        Me.lblSub3x3x2x3Yen2.Name = "lblSub3x3x2x3Yen2"
        Me.lblSub3x3x2x3Yen2.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x2x3Yen2.TabIndex = 1799
        Me.lblSub3x3x2x3Yen2.Text = "円"
        '
        'lblSub3x3x2x3Yen3
        '
        Me.lblSub3x3x2x3Yen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3Yen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3Yen3.Location = New System.Drawing.Point(806, 45)
        Me.lblSub3x3x2x3Yen3.Name = "lblSub3x3x2x3Yen3"
        Me.lblSub3x3x2x3Yen3.Size = New System.Drawing.Size(13, 11)
        Me.lblSub3x3x2x3Yen3.TabIndex = 1798
        Me.lblSub3x3x2x3Yen3.Text = "円"
        '
        'lblFhyo5_3Kingaku37x2MaruKigo
        '
        Me.lblFhyo5_3Kingaku37x2MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku37x2MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku37x2MaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku37x2MaruKigo.Location = New System.Drawing.Point(246, 46)
        Me.lblFhyo5_3Kingaku37x2MaruKigo.Name = "lblFhyo5_3Kingaku37x2MaruKigo"
        Me.lblFhyo5_3Kingaku37x2MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku37x2MaruKigo.TabIndex = 805
        Me.lblFhyo5_3Kingaku37x2MaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku37x2MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFhyo5_3Kingaku37x2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku37x2.Appearance = Appearance15
        Me.lblFhyo5_3Kingaku37x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku37x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku37x2.Location = New System.Drawing.Point(244, 43)
        Me.lblFhyo5_3Kingaku37x2.Name = "lblFhyo5_3Kingaku37x2"
        Me.lblFhyo5_3Kingaku37x2.Size = New System.Drawing.Size(20, 24)
        Me.lblFhyo5_3Kingaku37x2.TabIndex = 804
        Me.lblFhyo5_3Kingaku37x2.Text = "36"
        '
        'lblFhyo5_3Kingaku37x1
        '
        Me.lblFhyo5_3Kingaku37x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku37x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_3Kingaku37x1.JustifyFull = True
        Me.lblFhyo5_3Kingaku37x1.Location = New System.Drawing.Point(11, 46)
        Me.lblFhyo5_3Kingaku37x1.Name = "lblFhyo5_3Kingaku37x1"
        Me.lblFhyo5_3Kingaku37x1.Size = New System.Drawing.Size(232, 20)
        Me.lblFhyo5_3Kingaku37x1.TabIndex = 803
        Me.lblFhyo5_3Kingaku37x1.Text = "選択可能な計算式区分（⑳～"
        '
        'lblFhyo5_3Kingaku37NoMaruKigo
        '
        Me.lblFhyo5_3Kingaku37NoMaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblFhyo5_3Kingaku37NoMaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFhyo5_3Kingaku37NoMaruKigo.IsEllipse = True
        Me.lblFhyo5_3Kingaku37NoMaruKigo.Location = New System.Drawing.Point(339, 55)
        Me.lblFhyo5_3Kingaku37NoMaruKigo.Name = "lblFhyo5_3Kingaku37NoMaruKigo"
        Me.lblFhyo5_3Kingaku37NoMaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblFhyo5_3Kingaku37NoMaruKigo.TabIndex = 801
        Me.lblFhyo5_3Kingaku37NoMaruKigo.TabStop = False
        Me.lblFhyo5_3Kingaku37NoMaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtFhyo5_3Kingaku37B
        '
        Me.txtFhyo5_3Kingaku37B.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku37B.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku37B.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtFhyo5_3Kingaku37B.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku37B.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku37B.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku37B.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku37B.Location = New System.Drawing.Point(520, 56)
        Me.txtFhyo5_3Kingaku37B.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku37B.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku37B.Name = "txtFhyo5_3Kingaku37B"
        Me.txtFhyo5_3Kingaku37B.ReadOnly = True
        Me.txtFhyo5_3Kingaku37B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MovesToNext, GrapeCity.Win.Input.KeyActions.MovesToPrevious})
        Me.txtFhyo5_3Kingaku37B.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku37B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku37B.TabIndex = 162
        Me.txtFhyo5_3Kingaku37B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku37B.Value = Nothing
        '
        'txtFhyo5_3Kingaku37A
        '
        Me.txtFhyo5_3Kingaku37A.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5_3Kingaku37A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku37A.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtFhyo5_3Kingaku37A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku37A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku37A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku37A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku37A.Location = New System.Drawing.Point(365, 56)
        Me.txtFhyo5_3Kingaku37A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku37A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku37A.Name = "txtFhyo5_3Kingaku37A"
        Me.txtFhyo5_3Kingaku37A.ReadOnly = True
        Me.txtFhyo5_3Kingaku37A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MovesToNext, GrapeCity.Win.Input.KeyActions.MovesToPrevious})
        Me.txtFhyo5_3Kingaku37A.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku37A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku37A.TabIndex = 161
        Me.txtFhyo5_3Kingaku37A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku37A.Value = Nothing
        '
        'txtFhyo5_3Kingaku37C
        '
        Me.txtFhyo5_3Kingaku37C.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku37C.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_3Kingaku37C.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtFhyo5_3Kingaku37C.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_3Kingaku37C.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku37C.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku37C.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_3Kingaku37C.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_3Kingaku37C.Location = New System.Drawing.Point(675, 56)
        Me.txtFhyo5_3Kingaku37C.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_3Kingaku37C.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_3Kingaku37C.Name = "txtFhyo5_3Kingaku37C"
        Me.txtFhyo5_3Kingaku37C.ReadOnly = True
        Me.txtFhyo5_3Kingaku37C.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MovesToNext, GrapeCity.Win.Input.KeyActions.MovesToPrevious})
        Me.txtFhyo5_3Kingaku37C.Size = New System.Drawing.Size(138, 25)
        Me.txtFhyo5_3Kingaku37C.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_3Kingaku37C.TabIndex = 163
        Me.txtFhyo5_3Kingaku37C.TabStop = False
        Me.txtFhyo5_3Kingaku37C.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_3Kingaku37C.Value = Nothing
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine97.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine97.Location = New System.Drawing.Point(336, 43)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine97.TabIndex = 65
        Me.JalnorexLine97.TabStop = False
        '
        'lblSub3x3x2x3ZeiritsuC2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x3ZeiritsuC2.Appearance = Appearance9
        Me.lblSub3x3x2x3ZeiritsuC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3ZeiritsuC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3ZeiritsuC2.Location = New System.Drawing.Point(669, 22)
        Me.lblSub3x3x2x3ZeiritsuC2.Name = "lblSub3x3x2x3ZeiritsuC2"
        Me.lblSub3x3x2x3ZeiritsuC2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x3ZeiritsuC2.TabIndex = 8
        Me.lblSub3x3x2x3ZeiritsuC2.Text = "（Ａ＋Ｂ）"
        '
        'lblSub3x3x2x3ZeiritsuC1
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x2x3ZeiritsuC1.Appearance = Appearance16
        Me.lblSub3x3x2x3ZeiritsuC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3ZeiritsuC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3ZeiritsuC1.Location = New System.Drawing.Point(669, 2)
        Me.lblSub3x3x2x3ZeiritsuC1.Name = "lblSub3x3x2x3ZeiritsuC1"
        Me.lblSub3x3x2x3ZeiritsuC1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x3ZeiritsuC1.TabIndex = 7
        Me.lblSub3x3x2x3ZeiritsuC1.Text = "合計 Ｃ"
        '
        'lblSub3x3x2x3ZeiritsuB2
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x3ZeiritsuB2.Appearance = Appearance17
        Me.lblSub3x3x2x3ZeiritsuB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3ZeiritsuB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3ZeiritsuB2.Location = New System.Drawing.Point(514, 22)
        Me.lblSub3x3x2x3ZeiritsuB2.Name = "lblSub3x3x2x3ZeiritsuB2"
        Me.lblSub3x3x2x3ZeiritsuB2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x3ZeiritsuB2.TabIndex = 6
        Me.lblSub3x3x2x3ZeiritsuB2.Text = "Ｂ"
        '
        'lblSub3x3x2x3ZeiritsuB1
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x2x3ZeiritsuB1.Appearance = Appearance18
        Me.lblSub3x3x2x3ZeiritsuB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3ZeiritsuB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3ZeiritsuB1.Location = New System.Drawing.Point(514, 2)
        Me.lblSub3x3x2x3ZeiritsuB1.Name = "lblSub3x3x2x3ZeiritsuB1"
        Me.lblSub3x3x2x3ZeiritsuB1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x3ZeiritsuB1.TabIndex = 5
        Me.lblSub3x3x2x3ZeiritsuB1.Text = "税率7.8％適用分"
        '
        'lblSub3x3x2x3ZeiritsuA2
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x3ZeiritsuA2.Appearance = Appearance19
        Me.lblSub3x3x2x3ZeiritsuA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3ZeiritsuA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3ZeiritsuA2.Location = New System.Drawing.Point(359, 22)
        Me.lblSub3x3x2x3ZeiritsuA2.Name = "lblSub3x3x2x3ZeiritsuA2"
        Me.lblSub3x3x2x3ZeiritsuA2.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x3ZeiritsuA2.TabIndex = 4
        Me.lblSub3x3x2x3ZeiritsuA2.Text = "Ａ"
        '
        'lblSub3x3x2x3ZeiritsuA1
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Bottom"
        Me.lblSub3x3x2x3ZeiritsuA1.Appearance = Appearance20
        Me.lblSub3x3x2x3ZeiritsuA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3ZeiritsuA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3ZeiritsuA1.Location = New System.Drawing.Point(359, 2)
        Me.lblSub3x3x2x3ZeiritsuA1.Name = "lblSub3x3x2x3ZeiritsuA1"
        Me.lblSub3x3x2x3ZeiritsuA1.Size = New System.Drawing.Size(150, 20)
        Me.lblSub3x3x2x3ZeiritsuA1.TabIndex = 3
        Me.lblSub3x3x2x3ZeiritsuA1.Text = "税率6.24％適用分"
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine99.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine99.Location = New System.Drawing.Point(666, 0)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine99.TabIndex = 54
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine100.Location = New System.Drawing.Point(511, 0)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine100.TabIndex = 3
        Me.JalnorexLine100.TabStop = False
        '
        'lblSub3x3x2x3Komoku
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblSub3x3x2x3Komoku.Appearance = Appearance21
        Me.lblSub3x3x2x3Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSub3x3x2x3Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3x3x2x3Komoku.JustifyFull = True
        Me.lblSub3x3x2x3Komoku.JustifyPaddingLeft = 40
        Me.lblSub3x3x2x3Komoku.JustifyPaddingRight = 40
        Me.lblSub3x3x2x3Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblSub3x3x2x3Komoku.Name = "lblSub3x3x2x3Komoku"
        Me.lblSub3x3x2x3Komoku.Size = New System.Drawing.Size(354, 40)
        Me.lblSub3x3x2x3Komoku.TabIndex = 0
        Me.lblSub3x3x2x3Komoku.Text = "項目"
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine101.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine101.TabIndex = 51
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine102.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine102.TabIndex = 52
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine103.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine103.LineWidth = 2
        Me.JalnorexLine103.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(2, 81)
        Me.JalnorexLine103.TabIndex = 3
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine104.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine104.LineWidth = 2
        Me.JalnorexLine104.Location = New System.Drawing.Point(2, 83)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine104.TabIndex = 2
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine105.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine105.LineWidth = 2
        Me.JalnorexLine105.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine105.TabIndex = 1
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine106.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine106.LineType = Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine106.LineWidth = 2
        Me.JalnorexLine106.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(2, 85)
        Me.JalnorexLine106.TabIndex = 0
        Me.JalnorexLine106.TabStop = False
        '
        'lblFhyo5_3Kingaku37x3
        '
        Me.lblFhyo5_3Kingaku37x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku37x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFhyo5_3Kingaku37x3.Location = New System.Drawing.Point(260, 46)
        Me.lblFhyo5_3Kingaku37x3.Name = "lblFhyo5_3Kingaku37x3"
        Me.lblFhyo5_3Kingaku37x3.Size = New System.Drawing.Size(24, 24)
        Me.lblFhyo5_3Kingaku37x3.TabIndex = 803
        Me.lblFhyo5_3Kingaku37x3.Text = ")"
        '
        'lblFhyo5_3Kingaku37No
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFhyo5_3Kingaku37No.Appearance = Appearance2
        Me.lblFhyo5_3Kingaku37No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_3Kingaku37No.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblFhyo5_3Kingaku37No.Location = New System.Drawing.Point(338, 43)
        Me.lblFhyo5_3Kingaku37No.Name = "lblFhyo5_3Kingaku37No"
        Me.lblFhyo5_3Kingaku37No.Size = New System.Drawing.Size(18, 40)
        Me.lblFhyo5_3Kingaku37No.TabIndex = 11
        Me.lblFhyo5_3Kingaku37No.Text = "37"
        '
        'pnlSub3x3x2x2
        '
        Me.pnlSub3x3x2x2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine83)
        Me.pnlSub3x3x2x2.Controls.Add(Me.JalnorexLine78)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku36C)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku36B)
        Me.pnlSub3x3x2x2.Controls.Add(Me.txtFhyo5_3Kingaku36A)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku36NoMaruKigo)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku36No)
        Me.pnlSub3x3x2x2.Controls.Add(Me.lblFhyo5_3Kingaku36x5)
    End Sub
End Class
