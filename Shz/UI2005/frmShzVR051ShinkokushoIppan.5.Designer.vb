Partial Public Class frmShzVR051ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblChukanShinkokuKikan2
        '
        Me.lblChukanShinkokuKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan2.Location = New System.Drawing.Point(512, 32)
        Me.lblChukanShinkokuKikan2.Name = "lblChukanShinkokuKikan2"
        Me.lblChukanShinkokuKikan2.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan2.TabIndex = 882
        Me.lblChukanShinkokuKikan2.Text = "の場合の"
        '
        'lblChukanShinkokuKikan1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblChukanShinkokuKikan1.Appearance = Appearance3
        Me.lblChukanShinkokuKikan1.AutoSize = True
        Me.lblChukanShinkokuKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan1.Location = New System.Drawing.Point(512, 8)
        Me.lblChukanShinkokuKikan1.Name = "lblChukanShinkokuKikan1"
        Me.lblChukanShinkokuKikan1.Size = New System.Drawing.Size(67, 17)
        Me.lblChukanShinkokuKikan1.TabIndex = 881
        Me.lblChukanShinkokuKikan1.Text = "中間申告"
        '
        'lblToChukanShinkokuKikan
        '
        Me.lblToChukanShinkokuKikan.AutoSize = True
        Me.lblToChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToChukanShinkokuKikan.Location = New System.Drawing.Point(600, 55)
        Me.lblToChukanShinkokuKikan.Name = "lblToChukanShinkokuKikan"
        Me.lblToChukanShinkokuKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblToChukanShinkokuKikan.TabIndex = 880
        Me.lblToChukanShinkokuKikan.Text = "至"
        '
        'lblFromChukanShinkokuKikan
        '
        Me.lblFromChukanShinkokuKikan.AutoSize = True
        Me.lblFromChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromChukanShinkokuKikan.Location = New System.Drawing.Point(600, 8)
        Me.lblFromChukanShinkokuKikan.Name = "lblFromChukanShinkokuKikan"
        Me.lblFromChukanShinkokuKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblFromChukanShinkokuKikan.TabIndex = 879
        Me.lblFromChukanShinkokuKikan.Text = "自"
        '
        'lblShinkokushoTitle1
        '
        Appearance124.BorderColor = System.Drawing.SystemColors.Control
        Appearance124.TextHAlignAsString = "Center"
        Appearance124.TextVAlignAsString = "Bottom"
        Me.lblShinkokushoTitle1.Appearance = Appearance124
        Me.lblShinkokushoTitle1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShinkokushoTitle1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoTitle1.JustifyFull = True
        Me.lblShinkokushoTitle1.JustifyPaddingLeft = 1
        Me.lblShinkokushoTitle1.JustifyPaddingRight = 1
        Me.lblShinkokushoTitle1.Location = New System.Drawing.Point(253, 20)
        Me.lblShinkokushoTitle1.Name = "lblShinkokushoTitle1"
        Me.lblShinkokushoTitle1.Size = New System.Drawing.Size(226, 17)
        Me.lblShinkokushoTitle1.TabIndex = 878
        Me.lblShinkokushoTitle1.Text = "課税期間分の消費税及び地方"
        '
        'lblToKazeiKikan
        '
        Me.lblToKazeiKikan.AutoSize = True
        Me.lblToKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToKazeiKikan.Location = New System.Drawing.Point(8, 55)
        Me.lblToKazeiKikan.Name = "lblToKazeiKikan"
        Me.lblToKazeiKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblToKazeiKikan.TabIndex = 820
        Me.lblToKazeiKikan.Text = "至"
        '
        'lblFromKazeiKikan
        '
        Me.lblFromKazeiKikan.AutoSize = True
        Me.lblFromKazeiKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromKazeiKikan.Location = New System.Drawing.Point(8, 8)
        Me.lblFromKazeiKikan.Name = "lblFromKazeiKikan"
        Me.lblFromKazeiKikan.Size = New System.Drawing.Size(21, 17)
        Me.lblFromKazeiKikan.TabIndex = 10
        Me.lblFromKazeiKikan.Text = "自"
        '
        'lblShinkokushoTitle2
        '
        Appearance125.BorderColor = System.Drawing.SystemColors.Control
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Top"
        Me.lblShinkokushoTitle2.Appearance = Appearance125
        Me.lblShinkokushoTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShinkokushoTitle2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokushoTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoTitle2.JustifyPaddingLeft = 10
        Me.lblShinkokushoTitle2.JustifyPaddingRight = 10
        Me.lblShinkokushoTitle2.Location = New System.Drawing.Point(253, 40)
        Me.lblShinkokushoTitle2.Name = "lblShinkokushoTitle2"
        Me.lblShinkokushoTitle2.Size = New System.Drawing.Size(226, 17)
        Me.lblShinkokushoTitle2.TabIndex = 884
        Me.lblShinkokushoTitle2.Text = "消費税の(　　　　　　)申告書"
        '
        'pnlLeft1
        '
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine86)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku6)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku5)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x3)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine71)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x3)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine70)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5x2)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine69)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku18)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku17)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku14)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku23)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku20)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku22)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku25)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku21)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku24)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku19)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku12)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku11)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku10)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine44)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine43)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine42)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine41)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine40)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine39)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine38)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine37)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine36)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku25x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku24x1)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku2)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine19)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku23No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku23No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku22No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku21No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku21x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku20No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku19No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine16)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku20x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku19x1)
        Me.pnlLeft1.Controls.Add(Me.lblJotoWarigaku)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku18No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku17No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine15)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku18x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku17x1)
        Me.pnlLeft1.Controls.Add(Me.lblChihoShohizeiKazeihyojun)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku16)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku16No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine14)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku15)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku15No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku16x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku15x1)
        Me.pnlLeft1.Controls.Add(Me.lblKazeiuriageWariai1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku14No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku14x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku13x1)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku13)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku13No)
        Me.pnlLeft1.Controls.Add(Me.lblShuseiShinkoku1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft1.Controls.Add(Me.lblKeta)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku12x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku11x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku10x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku9x1)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku4)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku3)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku2)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku8)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku8x1)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku7)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku7x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku6x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku5No)
        Me.pnlLeft1.Controls.Add(Me.lblKojogaku)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku4No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku4x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku3No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku3x1)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku2No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku2x1)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku1No)
        Me.pnlLeft1.Controls.Add(Me.lblIppanKingaku1x1)
        Me.pnlLeft1.Controls.Add(Me.lblShohizeiKeisan)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine4)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine11)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine10)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine9)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine8)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine7)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine5)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku21No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku22No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku24No)
        Me.pnlLeft1.Controls.Add(Me.txtIppanKingaku25No)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine33)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine34)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine35)
        Me.pnlLeft1.Controls.Add(Me.JalnorexLine22)
        Me.pnlLeft1.Location = New System.Drawing.Point(8, 527)
        Me.pnlLeft1.Name = "pnlLeft1"
        Me.pnlLeft1.Size = New System.Drawing.Size(415, 766)
        Me.pnlLeft1.TabIndex = 6
        '
        'lblChihoShohizeiKeisan
        '
        Appearance167.BorderColor = System.Drawing.Color.Black
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblChihoShohizeiKeisan.Appearance = Appearance167
        Me.lblChihoShohizeiKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShohizeiKeisan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoShohizeiKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShohizeiKeisan.JustifyFull = True
        Me.lblChihoShohizeiKeisan.JustifyPaddingLeft = 20
        Me.lblChihoShohizeiKeisan.JustifyPaddingRight = 20
        Me.lblChihoShohizeiKeisan.Location = New System.Drawing.Point(5, 474)
        Me.lblChihoShohizeiKeisan.Name = "lblChihoShohizeiKeisan"
        Me.lblChihoShohizeiKeisan.Size = New System.Drawing.Size(404, 25)
        Me.lblChihoShohizeiKeisan.TabIndex = 1278
        Me.lblChihoShohizeiKeisan.Text = "この申告書による地方消費税の税額の計算"
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine86.Location = New System.Drawing.Point(383, 43)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(1, 720)
        Me.JalnorexLine86.TabIndex = 1830
        Me.JalnorexLine86.TabStop = False
        '
        'txtIppanKingaku6
        '
        Me.txtIppanKingaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtIppanKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku6.Location = New System.Drawing.Point(216, 170)
        Me.txtIppanKingaku6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku6.Name = "txtIppanKingaku6"
        Me.txtIppanKingaku6.ReadOnly = True
        Me.txtIppanKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku6.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku6.TabIndex = 5
        Me.txtIppanKingaku6.Value = Nothing
        '
        'txtIppanKingaku5
        '
        Me.txtIppanKingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtIppanKingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku5.Location = New System.Drawing.Point(216, 143)
        Me.txtIppanKingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku5.Name = "txtIppanKingaku5"
        Me.txtIppanKingaku5.ReadOnly = True
        Me.txtIppanKingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku5.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku5.TabIndex = 4
        Me.txtIppanKingaku5.Value = Nothing
        '
        'lblIppanKingaku23x3
        '
        Me.lblIppanKingaku23x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku23x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku23x3.IsEllipse = True
        Me.lblIppanKingaku23x3.Location = New System.Drawing.Point(75, 685)
        Me.lblIppanKingaku23x3.Name = "lblIppanKingaku23x3"
        Me.lblIppanKingaku23x3.Size = New System.Drawing.Size(13, 13)
        Me.lblIppanKingaku23x3.TabIndex = 1322
        Me.lblIppanKingaku23x3.TabStop = False
        Me.lblIppanKingaku23x3.Text = "21"
        Me.lblIppanKingaku23x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIppanKingaku23x2
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Top"
        Me.lblIppanKingaku23x2.Appearance = Appearance168
        Me.lblIppanKingaku23x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku23x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23x2.JustifyPaddingLeft = 10
        Me.lblIppanKingaku23x2.JustifyPaddingRight = 10
        Me.lblIppanKingaku23x2.Location = New System.Drawing.Point(6, 685)
        Me.lblIppanKingaku23x2.Name = "lblIppanKingaku23x2"
        Me.lblIppanKingaku23x2.Size = New System.Drawing.Size(178, 15)
        Me.lblIppanKingaku23x2.TabIndex = 1356
        Me.lblIppanKingaku23x2.Text = "(　－⑳)"
        '
        'lblIppanKingaku23x1
        '
        Appearance169.TextVAlignAsString = "Bottom"
        Me.lblIppanKingaku23x1.Appearance = Appearance169
        Me.lblIppanKingaku23x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku23x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku23x1.JustifyFull = True
        Me.lblIppanKingaku23x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku23x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku23x1.Location = New System.Drawing.Point(6, 671)
        Me.lblIppanKingaku23x1.Name = "lblIppanKingaku23x1"
        Me.lblIppanKingaku23x1.Size = New System.Drawing.Size(178, 15)
        Me.lblIppanKingaku23x1.TabIndex = 1316
        Me.lblIppanKingaku23x1.Text = "中間納付還付譲渡割額"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine71.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalBottomRight
        Me.JalnorexLine71.Location = New System.Drawing.Point(5, 670)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine71.TabIndex = 1357
        Me.JalnorexLine71.TabStop = False
        '
        'lblIppanKingaku22x3
        '
        Me.lblIppanKingaku22x3.BackColor = System.Drawing.SystemColors.Control
        Me.lblIppanKingaku22x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku22x3.IsEllipse = True
        Me.lblIppanKingaku22x3.Location = New System.Drawing.Point(101, 655)
        Me.lblIppanKingaku22x3.Name = "lblIppanKingaku22x3"
        Me.lblIppanKingaku22x3.Size = New System.Drawing.Size(13, 13)
        Me.lblIppanKingaku22x3.TabIndex = 1312
        Me.lblIppanKingaku22x3.TabStop = False
        Me.lblIppanKingaku22x3.Text = "21"
        Me.lblIppanKingaku22x3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIppanKingaku22x2
        '
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Top"
        Me.lblIppanKingaku22x2.Appearance = Appearance170
        Me.lblIppanKingaku22x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku22x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22x2.JustifyPaddingLeft = 10
        Me.lblIppanKingaku22x2.JustifyPaddingRight = 10
        Me.lblIppanKingaku22x2.Location = New System.Drawing.Point(6, 655)
        Me.lblIppanKingaku22x2.Name = "lblIppanKingaku22x2"
        Me.lblIppanKingaku22x2.Size = New System.Drawing.Size(178, 15)
        Me.lblIppanKingaku22x2.TabIndex = 1354
        Me.lblIppanKingaku22x2.Text = "(⑳－　)"
        '
        'lblIppanKingaku22x1
        '
        Appearance171.TextVAlignAsString = "Bottom"
        Me.lblIppanKingaku22x1.Appearance = Appearance171
        Me.lblIppanKingaku22x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku22x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku22x1.JustifyFull = True
        Me.lblIppanKingaku22x1.JustifyPaddingLeft = 10
        Me.lblIppanKingaku22x1.JustifyPaddingRight = 10
        Me.lblIppanKingaku22x1.Location = New System.Drawing.Point(6, 641)
        Me.lblIppanKingaku22x1.Name = "lblIppanKingaku22x1"
        Me.lblIppanKingaku22x1.Size = New System.Drawing.Size(178, 15)
        Me.lblIppanKingaku22x1.TabIndex = 1307
        Me.lblIppanKingaku22x1.Text = "納付譲渡割額"
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine70.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalBottomRight
        Me.JalnorexLine70.Location = New System.Drawing.Point(5, 640)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(180, 31)
        Me.JalnorexLine70.TabIndex = 1355
        Me.JalnorexLine70.TabStop = False
        '
        'lblIppanKingaku5x2
        '
        Appearance187.BorderColor = System.Drawing.Color.Black
        Appearance187.TextVAlignAsString = "Top"
        Me.lblIppanKingaku5x2.Appearance = Appearance187
        Me.lblIppanKingaku5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku5x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku5x2.JustifyFull = True
        Me.lblIppanKingaku5x2.JustifyPaddingLeft = 5
        Me.lblIppanKingaku5x2.JustifyPaddingRight = 5
        Me.lblIppanKingaku5x2.Location = New System.Drawing.Point(28, 153)
        Me.lblIppanKingaku5x2.Name = "lblIppanKingaku5x2"
        Me.lblIppanKingaku5x2.Size = New System.Drawing.Size(156, 15)
        Me.lblIppanKingaku5x2.TabIndex = 1352
        Me.lblIppanKingaku5x2.Text = "に係る税額"
        '
        'lblIppanKingaku5x1
        '
        Appearance188.BorderColor = System.Drawing.Color.Black
        Appearance188.TextVAlignAsString = "Bottom"
        Me.lblIppanKingaku5x1.Appearance = Appearance188
        Me.lblIppanKingaku5x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIppanKingaku5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku5x1.JustifyFull = True
        Me.lblIppanKingaku5x1.JustifyPaddingLeft = 5
        Me.lblIppanKingaku5x1.JustifyPaddingRight = 5
        Me.lblIppanKingaku5x1.Location = New System.Drawing.Point(28, 139)
        Me.lblIppanKingaku5x1.Name = "lblIppanKingaku5x1"
        Me.lblIppanKingaku5x1.Size = New System.Drawing.Size(156, 15)
        Me.lblIppanKingaku5x1.TabIndex = 1197
        Me.lblIppanKingaku5x1.Text = "返還等対価"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine69.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HorizontalBottomRight
        Me.JalnorexLine69.Location = New System.Drawing.Point(27, 138)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(158, 31)
        Me.JalnorexLine69.TabIndex = 1353
        Me.JalnorexLine69.TabStop = False
        '
        'lblIppanKingaku25No
        '
        Me.lblIppanKingaku25No.BackColor = System.Drawing.Color.LightGray
        Me.lblIppanKingaku25No.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIppanKingaku25No.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblIppanKingaku25No.IsEllipse = True
        Me.lblIppanKingaku25No.Location = New System.Drawing.Point(190, 739)
        Me.lblIppanKingaku25No.Name = "lblIppanKingaku25No"
        Me.lblIppanKingaku25No.Size = New System.Drawing.Size(14, 14)
        Me.lblIppanKingaku25No.TabIndex = 1335
        Me.lblIppanKingaku25No.TabStop = False
        Me.lblIppanKingaku25No.Text = "25"
        Me.lblIppanKingaku25No.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIppanKingaku18
        '
        Me.txtIppanKingaku18.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtIppanKingaku18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku18.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku18.Location = New System.Drawing.Point(216, 533)
        Me.txtIppanKingaku18.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku18.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku18.Name = "txtIppanKingaku18"
        Me.txtIppanKingaku18.ReadOnly = True
        Me.txtIppanKingaku18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku18.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku18.TabIndex = 17
        Me.txtIppanKingaku18.Value = Nothing
        '
        'txtIppanKingaku17
        '
        Me.txtIppanKingaku17.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtIppanKingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIppanKingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtIppanKingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIppanKingaku17.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtIppanKingaku17.Location = New System.Drawing.Point(216, 503)
        Me.txtIppanKingaku17.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtIppanKingaku17.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtIppanKingaku17.Name = "txtIppanKingaku17"
        Me.txtIppanKingaku17.ReadOnly = True
        Me.txtIppanKingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtIppanKingaku17.Size = New System.Drawing.Size(160, 21)
        Me.txtIppanKingaku17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtIppanKingaku17.TabIndex = 16
        Me.txtIppanKingaku17.Value = Nothing
        '
        'txtIppanKingaku14
        '
        Me.txtIppanKingaku14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
