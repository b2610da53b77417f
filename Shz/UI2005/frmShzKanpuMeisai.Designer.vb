Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmShzKanpuMeisai
    Inherits frmShzTreePageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzKanpuMeisai))
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New JalnorexLabel()
        Me.lblHojinKojin = New JalnorexLabel()
        Me.pnlTop = New JalnorexPanel()
        Me.cboKazeiShisanZei = New JalnorexResultComboEditor()
        Me.gpbKanpuOutputKbn = New JalnorexGroupBox()
        Me.optKanpuOutputKbn1 = New JalnorexRadioButton()
        Me.optKanpuOutputKbn0 = New JalnorexRadioButton()
        Me.lblKanpuOutputKbn = New JalnorexLabel()
        Me.lblKazeiShisanZei = New JalnorexLabel()
        Me.uclKanpuShisanMeisai = New uclShzKanpuShisanMeisai()
        Me.lblAddress = New JalnorexLabel()
        Me.txtkozaNumber = New JalnorexTextEditor()
        Me.lblYushutsuTitleKojin = New JalnorexLabel()
        Me.lblCaution = New JalnorexLabel()
        Me.lblKazeiShisanTitleKojin = New JalnorexLabel()
        Me.cboYokin = New JalnorexComboEditor()
        Me.lblYushutsuTorihiki2 = New JalnorexLabel()
        Me.lblYushutsuTorihiki1 = New JalnorexLabel()
        Me.lblSisanShurui1 = New JalnorexLabel()
        Me.txtBankName = New JalnorexTextEditor()
        Me.lblKozaNumber = New JalnorexLabel()
        Me.lblName = New JalnorexLabel()
        Me.txtAddress = New JalnorexMultiLineTextBox()
        Me.JalnorexLine2 = New JalnorexLine()
        Me.txtName = New JalnorexTextEditor()
        Me.JalnorexLine7 = New JalnorexLine()
        Me.lbltsukanGyosha = New JalnorexLabel()
        Me.JalnorexLine6 = New JalnorexLine()
        Me.cboShitenName = New JalnorexComboEditor()
        Me.txtShitenName = New JalnorexTextEditor()
        Me.JalnorexLine5 = New JalnorexLine()
        Me.lblYokin = New JalnorexLabel()
        Me.JalnorexLine4 = New JalnorexLine()
        Me.cboBankName = New JalnorexComboEditor()
        Me.dgdYushutsuMeisai = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtYushutsuMeisai = New JalnorexSheetEx()
        Me.JalnorexLine3 = New JalnorexLine()
        Me.lblYushutsuTitleHojin = New JalnorexLabel()
        Me.lblKazeiShisanTitleHojin = New JalnorexLabel()
        Me.lblKazeiUriageTitle = New JalnorexLabel()
        Me.txtSonota = New JalnorexMultiLineTextBox()
        Me.chkSetsubiToshi = New JalnorexCheckEditor()
        Me.chkMenzeiTorihiki = New JalnorexCheckEditor()
        Me.chkSonota = New JalnorexCheckEditor()
        Me.JalnorexLine62 = New JalnorexLine()
        Me.lblBank = New JalnorexLabel()
        Me.JalnorexLine57 = New JalnorexLine()
        Me.JalnorexLine56 = New JalnorexLine()
        Me.lblKanpuShinkokuRiyu = New JalnorexLabel()
        Me.JalnorexLine53 = New JalnorexLine()
        Me.JalnorexLine54 = New JalnorexLine()
        Me.JalnorexLine55 = New JalnorexLine()
        Me.JalnorexLine82 = New JalnorexLine()
        Me.JalnorexLine83 = New JalnorexLine()
        Me.lblTanni = New JalnorexLabel()
        Me.uclFixGuide = New JalnorexFixGuide()
        Me.pnlTop.SuspendLayout()
        CType(Me.cboKazeiShisanZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKanpuOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanpuOutputKbn.SuspendLayout()
        CType(Me.txtkozaNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboYokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShitenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShitenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBankName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdYushutsuMeisai.SuspendLayout()
        CType(Me.shtYushutsuMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSetsubiToshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMenzeiTorihiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSonota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(750, 544)
        Me.btnAffirmation.TabIndex = 18
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(264, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(248, 15)
        Me.lblTitle.TabIndex = 62
        Me.lblTitle.Text = "消費税の還付申告に関する明細書"
        '
        'lblHojinKojin
        '
        Me.lblHojinKojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinKojin.Location = New System.Drawing.Point(508, 12)
        Me.lblHojinKojin.Name = "lblHojinKojin"
        Me.lblHojinKojin.Size = New System.Drawing.Size(164, 15)
        Me.lblHojinKojin.TabIndex = 63
        Me.lblHojinKojin.Text = "（法人用）"
        '
        'pnlTop
        '
        Me.pnlTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlTop.AutoScroll = True
        Me.pnlTop.Controls.Add(Me.cboKazeiShisanZei)
        Me.pnlTop.Controls.Add(Me.gpbKanpuOutputKbn)
        Me.pnlTop.Controls.Add(Me.lblKazeiShisanZei)
        Me.pnlTop.Controls.Add(Me.uclKanpuShisanMeisai)
        Me.pnlTop.Controls.Add(Me.lblAddress)
        Me.pnlTop.Controls.Add(Me.txtkozaNumber)
        Me.pnlTop.Controls.Add(Me.lblYushutsuTitleKojin)
        Me.pnlTop.Controls.Add(Me.lblCaution)
        Me.pnlTop.Controls.Add(Me.lblKazeiShisanTitleKojin)
        Me.pnlTop.Controls.Add(Me.cboYokin)
        Me.pnlTop.Controls.Add(Me.lblYushutsuTorihiki2)
        Me.pnlTop.Controls.Add(Me.lblYushutsuTorihiki1)
        Me.pnlTop.Controls.Add(Me.lblSisanShurui1)
        Me.pnlTop.Controls.Add(Me.txtBankName)
        Me.pnlTop.Controls.Add(Me.lblKozaNumber)
        Me.pnlTop.Controls.Add(Me.lblName)
        Me.pnlTop.Controls.Add(Me.txtAddress)
        Me.pnlTop.Controls.Add(Me.JalnorexLine2)
        Me.pnlTop.Controls.Add(Me.txtName)
        Me.pnlTop.Controls.Add(Me.JalnorexLine7)
        Me.pnlTop.Controls.Add(Me.lbltsukanGyosha)
        Me.pnlTop.Controls.Add(Me.JalnorexLine6)
        Me.pnlTop.Controls.Add(Me.cboShitenName)
        Me.pnlTop.Controls.Add(Me.txtShitenName)
        Me.pnlTop.Controls.Add(Me.JalnorexLine5)
        Me.pnlTop.Controls.Add(Me.lblYokin)
        Me.pnlTop.Controls.Add(Me.JalnorexLine4)
        Me.pnlTop.Controls.Add(Me.cboBankName)
        Me.pnlTop.Controls.Add(Me.dgdYushutsuMeisai)
        Me.pnlTop.Controls.Add(Me.JalnorexLine3)
        Me.pnlTop.Controls.Add(Me.lblYushutsuTitleHojin)
        Me.pnlTop.Controls.Add(Me.lblKazeiShisanTitleHojin)
        Me.pnlTop.Controls.Add(Me.lblKazeiUriageTitle)
        Me.pnlTop.Controls.Add(Me.txtSonota)
        Me.pnlTop.Controls.Add(Me.chkSetsubiToshi)
        Me.pnlTop.Controls.Add(Me.chkMenzeiTorihiki)
        Me.pnlTop.Controls.Add(Me.chkSonota)
        Me.pnlTop.Controls.Add(Me.JalnorexLine62)
        Me.pnlTop.Controls.Add(Me.lblBank)
        Me.pnlTop.Controls.Add(Me.JalnorexLine57)
        Me.pnlTop.Controls.Add(Me.JalnorexLine56)
        Me.pnlTop.Controls.Add(Me.lblKanpuShinkokuRiyu)
        Me.pnlTop.Controls.Add(Me.JalnorexLine53)
        Me.pnlTop.Controls.Add(Me.JalnorexLine54)
        Me.pnlTop.Controls.Add(Me.JalnorexLine55)
        Me.pnlTop.Controls.Add(Me.JalnorexLine82)
        Me.pnlTop.Controls.Add(Me.JalnorexLine83)
        Me.pnlTop.Location = New System.Drawing.Point(8, 37)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(848, 459)
        Me.pnlTop.TabIndex = 0
        '
        'cboKazeiShisanZei
        '
        Me.cboKazeiShisanZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboKazeiShisanZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Showing, System.Windows.Forms.FlatStyle.System)
        Me.cboKazeiShisanZei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKazeiShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKazeiShisanZei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKazeiShisanZei.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "税抜", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKazeiShisanZei.Location = New System.Drawing.Point(341, 199)
        Me.cboKazeiShisanZei.Name = "cboKazeiShisanZei"
        Me.cboKazeiShisanZei.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboKazeiShisanZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKazeiShisanZei.Size = New System.Drawing.Size(58, 20)
        Me.cboKazeiShisanZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.cboKazeiShisanZei.TabIndex = 7
        Me.cboKazeiShisanZei.TextMargins = New GrapeCity.Win.Input.Margins(3, 3, 1, 1)
        Me.cboKazeiShisanZei.Value = "税込"
        '
        'gpbKanpuOutputKbn
        '
        Me.gpbKanpuOutputKbn.Controls.Add(Me.optKanpuOutputKbn1)
        Me.gpbKanpuOutputKbn.Controls.Add(Me.optKanpuOutputKbn0)
        Me.gpbKanpuOutputKbn.Controls.Add(Me.lblKanpuOutputKbn)
        Me.gpbKanpuOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanpuOutputKbn.HeaderAppearance = Appearance1
        Me.gpbKanpuOutputKbn.Location = New System.Drawing.Point(4, 7)
        Me.gpbKanpuOutputKbn.Name = "gpbKanpuOutputKbn"
        Me.gpbKanpuOutputKbn.Size = New System.Drawing.Size(581, 45)
        Me.gpbKanpuOutputKbn.TabIndex = 1
        Me.gpbKanpuOutputKbn.Text = "消費税の還付申告に関する明細書出力選択"
        '
        'optKanpuOutputKbn1
        '
        Me.optKanpuOutputKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.optKanpuOutputKbn1.Location = New System.Drawing.Point(385, 18)
        Me.optKanpuOutputKbn1.Name = "optKanpuOutputKbn1"
        Me.optKanpuOutputKbn1.Size = New System.Drawing.Size(81, 20)
        Me.optKanpuOutputKbn1.TabIndex = 1
        Me.optKanpuOutputKbn1.Text = "出力する"
        '
        'optKanpuOutputKbn0
        '
        Me.optKanpuOutputKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.optKanpuOutputKbn0.Location = New System.Drawing.Point(472, 18)
        Me.optKanpuOutputKbn0.Name = "optKanpuOutputKbn0"
        Me.optKanpuOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optKanpuOutputKbn0.TabIndex = 1
        Me.optKanpuOutputKbn0.Text = "出力しない"
        '
        'lblKanpuOutputKbn
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKanpuOutputKbn.Appearance = Appearance2
        Me.lblKanpuOutputKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblKanpuOutputKbn.Location = New System.Drawing.Point(7, 16)
        Me.lblKanpuOutputKbn.Name = "lblKanpuOutputKbn"
        Me.lblKanpuOutputKbn.Size = New System.Drawing.Size(372, 24)
        Me.lblKanpuOutputKbn.TabIndex = 1
        Me.lblKanpuOutputKbn.Text = "還付申告に該当しない場合でも、明細書を出力しますか？"
        '
        'lblKazeiShisanZei
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKazeiShisanZei.Appearance = Appearance3
        Me.lblKazeiShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblKazeiShisanZei.Location = New System.Drawing.Point(5, 198)
        Me.lblKazeiShisanZei.Name = "lblKazeiShisanZei"
        Me.lblKazeiShisanZei.Size = New System.Drawing.Size(340, 23)
        Me.lblKazeiShisanZei.TabIndex = 1597
        Me.lblKazeiShisanZei.Text = "取引金額等欄の「税込」「税抜」を選択してください。"
        '
        'uclKanpuShisanMeisai
        '
        Me.uclKanpuShisanMeisai.GamenKbn = Nothing
        Me.uclKanpuShisanMeisai.IsNextUcl = False
        Me.uclKanpuShisanMeisai.IsPrevUcl = False
        Me.uclKanpuShisanMeisai.KomonsakiInfoData = Nothing
        Me.uclKanpuShisanMeisai.Location = New System.Drawing.Point(0, 221)
        Me.uclKanpuShisanMeisai.Name = "uclKanpuShisanMeisai"
        Me.uclKanpuShisanMeisai.ShinkokushoYoshikiKbn = Nothing
        Me.uclKanpuShisanMeisai.ShisanShuBetsu = Nothing
        Me.uclKanpuShisanMeisai.Size = New System.Drawing.Size(828, 248)
        Me.uclKanpuShisanMeisai.TabIndex = 8
        Me.uclKanpuShisanMeisai.UserContext = Nothing
        '
        'lblAddress
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblAddress.Appearance = Appearance4
        Me.lblAddress.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblAddress.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddress.JustifyPaddingLeft = 6
        Me.lblAddress.JustifyPaddingRight = 6
        Me.lblAddress.Location = New System.Drawing.Point(153, 882)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(114, 50)
        Me.lblAddress.TabIndex = 1589
        Me.lblAddress.Text = " 住所(所在地)"
        '
        'txtkozaNumber
        '
        Me.txtkozaNumber.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtkozaNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtkozaNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtkozaNumber.Format = "#"
        Me.txtkozaNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtkozaNumber.Location = New System.Drawing.Point(418, 821)
        Me.txtkozaNumber.MaxLength = 14
        Me.txtkozaNumber.Name = "txtkozaNumber"
        Me.txtkozaNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtkozaNumber.Size = New System.Drawing.Size(119, 25)
        Me.txtkozaNumber.TabIndex = 15
        Me.txtkozaNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblYushutsuTitleKojin
        '
        Me.lblYushutsuTitleKojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYushutsuTitleKojin.Location = New System.Drawing.Point(0, 526)
        Me.lblYushutsuTitleKojin.Name = "lblYushutsuTitleKojin"
        Me.lblYushutsuTitleKojin.Size = New System.Drawing.Size(792, 16)
        Me.lblYushutsuTitleKojin.TabIndex = 1595
        Me.lblYushutsuTitleKojin.Text = "(2) 主な輸出取引等の明細(取引金額総額の上位5番目まで記載してください。)"
        Me.lblYushutsuTitleKojin.Visible = False
        '
        'lblCaution
        '
        Me.lblCaution.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution.Location = New System.Drawing.Point(1, 471)
        Me.lblCaution.Name = "lblCaution"
        Me.lblCaution.Size = New System.Drawing.Size(827, 33)
        Me.lblCaution.TabIndex = 1594
        Me.lblCaution.Text = "※継続的に課税資産の譲渡等をおこなっている取引先のものについては、当課税期間中の取引金額の合計額を記載し、" & vbCrLf & "　譲渡年月日等欄の「継続」にチェックを付けてください。輸出取引等は(2)に記載してください。"
        '
        'lblKazeiShisanTitleKojin
        '
        Me.lblKazeiShisanTitleKojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShisanTitleKojin.Location = New System.Drawing.Point(0, 181)
        Me.lblKazeiShisanTitleKojin.Name = "lblKazeiShisanTitleKojin"
        Me.lblKazeiShisanTitleKojin.Size = New System.Drawing.Size(788, 16)
        Me.lblKazeiShisanTitleKojin.TabIndex = 1593
        Me.lblKazeiShisanTitleKojin.Text = "(1)主な課税資産の譲渡等(取引金額が100万円以上の取引先を上位5番目まで記載してください。)"
        Me.lblKazeiShisanTitleKojin.Visible = False
        '
        'cboYokin
        '
        Me.cboYokin.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboYokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboYokin.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboYokin.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "納税準備", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "通知", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "別段", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貯蓄", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboYokin.Location = New System.Drawing.Point(163, 821)
        Me.cboYokin.MaxLength = 8
        Me.cboYokin.Name = "cboYokin"
        Me.cboYokin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboYokin.Size = New System.Drawing.Size(88, 25)
        Me.cboYokin.TabIndex = 14
        Me.cboYokin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboYokin.Value = ""
        '
        'lblYushutsuTorihiki2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblYushutsuTorihiki2.Appearance = Appearance5
        Me.lblYushutsuTorihiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYushutsuTorihiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYushutsuTorihiki2.Location = New System.Drawing.Point(13, 798)
        Me.lblYushutsuTorihiki2.Name = "lblYushutsuTorihiki2"
        Me.lblYushutsuTorihiki2.Size = New System.Drawing.Size(25, 116)
        Me.lblYushutsuTorihiki2.TabIndex = 1575
        Me.lblYushutsuTorihiki2.Text = "に利用する"
        '
        'lblYushutsuTorihiki1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblYushutsuTorihiki1.Appearance = Appearance6
        Me.lblYushutsuTorihiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYushutsuTorihiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYushutsuTorihiki1.Location = New System.Drawing.Point(36, 798)
        Me.lblYushutsuTorihiki1.Name = "lblYushutsuTorihiki1"
        Me.lblYushutsuTorihiki1.Size = New System.Drawing.Size(25, 116)
        Me.lblYushutsuTorihiki1.TabIndex = 1573
        Me.lblYushutsuTorihiki1.Text = "輸出取引等"
        '
        'lblSisanShurui1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSisanShurui1.Appearance = Appearance7
        Me.lblSisanShurui1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSisanShurui1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSisanShurui1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSisanShurui1.Location = New System.Drawing.Point(3, 783)
        Me.lblSisanShurui1.Name = "lblSisanShurui1"
        Me.lblSisanShurui1.Size = New System.Drawing.Size(69, 149)
        Me.lblSisanShurui1.TabIndex = 101
        '
        'txtBankName
        '
        Me.txtBankName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtBankName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBankName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBankName.Location = New System.Drawing.Point(163, 787)
        Me.txtBankName.MaxLength = 20
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtBankName.Size = New System.Drawing.Size(168, 25)
        Me.txtBankName.TabIndex = 10
        Me.txtBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKozaNumber
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKozaNumber.Appearance = Appearance8
        Me.lblKozaNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKozaNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKozaNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaNumber.Location = New System.Drawing.Point(312, 816)
        Me.lblKozaNumber.Name = "lblKozaNumber"
        Me.lblKozaNumber.Size = New System.Drawing.Size(96, 34)
        Me.lblKozaNumber.TabIndex = 1581
        Me.lblKozaNumber.Text = "口座番号"
        '
        'lblName
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblName.Appearance = Appearance9
        Me.lblName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName.JustifyPaddingLeft = 6
        Me.lblName.JustifyPaddingRight = 6
        Me.lblName.Location = New System.Drawing.Point(153, 849)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(114, 34)
        Me.lblName.TabIndex = 1588
        Me.lblName.Text = " 氏名(名称) "
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Normal
        Me.txtAddress.IsScaleChanging = False
        Me.txtAddress.Location = New System.Drawing.Point(276, 887)
        Me.txtAddress.MaxLength = 60
        Me.txtAddress.MaxRow = 2
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtAddress.Size = New System.Drawing.Size(488, 40)
        Me.txtAddress.TabIndex = 17
        Me.txtAddress.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine2.Location = New System.Drawing.Point(263, 882)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(529, 50)
        Me.JalnorexLine2.TabIndex = 1592
        Me.JalnorexLine2.TabStop = False
        '
        'txtName
        '
        Me.txtName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtName.Location = New System.Drawing.Point(276, 854)
        Me.txtName.MaxLength = 60
        Me.txtName.Name = "txtName"
        Me.txtName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtName.Size = New System.Drawing.Size(488, 25)
        Me.txtName.TabIndex = 16
        Me.txtName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine7.Location = New System.Drawing.Point(263, 849)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(529, 34)
        Me.JalnorexLine7.TabIndex = 1590
        Me.JalnorexLine7.TabStop = False
        '
        'lbltsukanGyosha
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lbltsukanGyosha.Appearance = Appearance10
        Me.lbltsukanGyosha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbltsukanGyosha.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lbltsukanGyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbltsukanGyosha.Location = New System.Drawing.Point(71, 849)
        Me.lbltsukanGyosha.Name = "lbltsukanGyosha"
        Me.lbltsukanGyosha.Size = New System.Drawing.Size(83, 83)
        Me.lbltsukanGyosha.TabIndex = 1586
        Me.lbltsukanGyosha.Text = " 主な" & vbCrLf & " 通関業者"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine6.Location = New System.Drawing.Point(407, 816)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(385, 34)
        Me.JalnorexLine6.TabIndex = 1585
        Me.JalnorexLine6.TabStop = False
        '
        'cboShitenName
        '
        Me.cboShitenName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboShitenName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShitenName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShitenName.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "　", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本店", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支店", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本所", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支所", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出張所", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "上記以外", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShitenName.Location = New System.Drawing.Point(593, 787)
        Me.cboShitenName.Name = "cboShitenName"
        Me.cboShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShitenName.Size = New System.Drawing.Size(91, 25)
        Me.cboShitenName.TabIndex = 13
        Me.cboShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShitenName.Value = ""
        '
        'txtShitenName
        '
        Me.txtShitenName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShitenName.Location = New System.Drawing.Point(418, 787)
        Me.txtShitenName.MaxLength = 20
        Me.txtShitenName.Name = "txtShitenName"
        Me.txtShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShitenName.Size = New System.Drawing.Size(167, 25)
        Me.txtShitenName.TabIndex = 12
        Me.txtShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine5.Location = New System.Drawing.Point(407, 783)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(385, 34)
        Me.JalnorexLine5.TabIndex = 1582
        Me.JalnorexLine5.TabStop = False
        '
        'lblYokin
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblYokin.Appearance = Appearance11
        Me.lblYokin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokin.Location = New System.Drawing.Point(257, 822)
        Me.lblYokin.Name = "lblYokin"
        Me.lblYokin.Size = New System.Drawing.Size(48, 24)
        Me.lblYokin.TabIndex = 1580
        Me.lblYokin.Text = "預金"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine4.Location = New System.Drawing.Point(153, 816)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(252, 34)
        Me.JalnorexLine4.TabIndex = 1578
        Me.JalnorexLine4.TabStop = False
        '
        'cboBankName
        '
        Me.cboBankName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboBankName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBankName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboBankName.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "　", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboBankName.Location = New System.Drawing.Point(339, 787)
        Me.cboBankName.Name = "cboBankName"
        Me.cboBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboBankName.Size = New System.Drawing.Size(56, 25)
        Me.cboBankName.TabIndex = 11
        Me.cboBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboBankName.Value = ""
        '
        'dgdYushutsuMeisai
        '
        Me.dgdYushutsuMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdYushutsuMeisai.Controls.Add(Me.shtYushutsuMeisai)
        Me.dgdYushutsuMeisai.KeepHighlighted = False
        Me.dgdYushutsuMeisai.Location = New System.Drawing.Point(3, 548)
        Me.dgdYushutsuMeisai.Name = "dgdYushutsuMeisai"
        Me.dgdYushutsuMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdYushutsuMeisai.ShowTabs = False
        Me.dgdYushutsuMeisai.Size = New System.Drawing.Size(789, 235)
        Me.dgdYushutsuMeisai.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdYushutsuMeisai.TabIndex = 9
        '
        'shtYushutsuMeisai
        '
        Me.shtYushutsuMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtYushutsuMeisai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtYushutsuMeisai.Data = CType(resources.GetObject("shtYushutsuMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtYushutsuMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtYushutsuMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtYushutsuMeisai.Location = New System.Drawing.Point(1, 1)
        Me.shtYushutsuMeisai.Name = "shtYushutsuMeisai"
        Me.shtYushutsuMeisai.Size = New System.Drawing.Size(770, 233)
        Me.shtYushutsuMeisai.TabIndex = 0
        Me.shtYushutsuMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine3.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(2, 547)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(791, 236)
        Me.JalnorexLine3.TabIndex = 1571
        Me.JalnorexLine3.TabStop = False
        '
        'lblYushutsuTitleHojin
        '
        Me.lblYushutsuTitleHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYushutsuTitleHojin.Location = New System.Drawing.Point(0, 526)
        Me.lblYushutsuTitleHojin.Name = "lblYushutsuTitleHojin"
        Me.lblYushutsuTitleHojin.Size = New System.Drawing.Size(792, 16)
        Me.lblYushutsuTitleHojin.TabIndex = 1570
        Me.lblYushutsuTitleHojin.Text = "(2) 主な輸出取引等の明細(取引金額総額の上位10番目まで記載してください。)"
        '
        'lblKazeiShisanTitleHojin
        '
        Me.lblKazeiShisanTitleHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiShisanTitleHojin.Location = New System.Drawing.Point(0, 181)
        Me.lblKazeiShisanTitleHojin.Name = "lblKazeiShisanTitleHojin"
        Me.lblKazeiShisanTitleHojin.Size = New System.Drawing.Size(788, 16)
        Me.lblKazeiShisanTitleHojin.TabIndex = 1567
        Me.lblKazeiShisanTitleHojin.Text = "(1)主な課税資産の譲渡等（取引金額が100万円以上の取引を上位10番目まで記載してください。）"
        '
        'lblKazeiUriageTitle
        '
        Me.lblKazeiUriageTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiUriageTitle.Location = New System.Drawing.Point(0, 163)
        Me.lblKazeiUriageTitle.Name = "lblKazeiUriageTitle"
        Me.lblKazeiUriageTitle.Size = New System.Drawing.Size(788, 16)
        Me.lblKazeiUriageTitle.TabIndex = 1564
        Me.lblKazeiUriageTitle.Text = "２ 課税売上げ等に係る事項"
        '
        'txtSonota
        '
        Me.txtSonota.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonota.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSonota.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonota.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Normal
        Me.txtSonota.IsScaleChanging = False
        Me.txtSonota.Location = New System.Drawing.Point(320, 81)
        Me.txtSonota.MaxLength = 40
        Me.txtSonota.MaxRow = 3
        Me.txtSonota.Name = "txtSonota"
        Me.txtSonota.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSonota.Size = New System.Drawing.Size(325, 58)
        Me.txtSonota.TabIndex = 6
        Me.txtSonota.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'chkSetsubiToshi
        '
        Me.chkSetsubiToshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSetsubiToshi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSetsubiToshi.Location = New System.Drawing.Point(14, 118)
        Me.chkSetsubiToshi.Name = "chkSetsubiToshi"
        Me.chkSetsubiToshi.Size = New System.Drawing.Size(215, 20)
        Me.chkSetsubiToshi.TabIndex = 4
        Me.chkSetsubiToshi.Text = "設備投資 (高額な固定資産の購入等)"
        '
        'chkMenzeiTorihiki
        '
        Me.chkMenzeiTorihiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkMenzeiTorihiki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkMenzeiTorihiki.Location = New System.Drawing.Point(14, 86)
        Me.chkMenzeiTorihiki.Name = "chkMenzeiTorihiki"
        Me.chkMenzeiTorihiki.Size = New System.Drawing.Size(192, 20)
        Me.chkMenzeiTorihiki.TabIndex = 3
        Me.chkMenzeiTorihiki.Text = "輸出等の免税取引の割合が高い"
        '
        'chkSonota
        '
        Me.chkSonota.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSonota.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSonota.Location = New System.Drawing.Point(253, 101)
        Me.chkSonota.Name = "chkSonota"
        Me.chkSonota.Size = New System.Drawing.Size(53, 20)
        Me.chkSonota.TabIndex = 5
        Me.chkSonota.Text = "その他"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine62.Location = New System.Drawing.Point(153, 783)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(255, 34)
        Me.JalnorexLine62.TabIndex = 109
        Me.JalnorexLine62.TabStop = False
        '
        'lblBank
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblBank.Appearance = Appearance12
        Me.lblBank.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBank.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblBank.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBank.Location = New System.Drawing.Point(71, 783)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(83, 67)
        Me.lblBank.TabIndex = 102
        Me.lblBank.Text = " 主な" & vbCrLf & " 金融機関"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine57.Location = New System.Drawing.Point(317, 78)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(331, 64)
        Me.JalnorexLine57.TabIndex = 99
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine56.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine56.LineWidth = 2
        Me.JalnorexLine56.Location = New System.Drawing.Point(235, 77)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(5, 66)
        Me.JalnorexLine56.TabIndex = 98
        Me.JalnorexLine56.TabStop = False
        '
        'lblKanpuShinkokuRiyu
        '
        Me.lblKanpuShinkokuRiyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuShinkokuRiyu.Location = New System.Drawing.Point(0, 60)
        Me.lblKanpuShinkokuRiyu.Name = "lblKanpuShinkokuRiyu"
        Me.lblKanpuShinkokuRiyu.Size = New System.Drawing.Size(596, 16)
        Me.lblKanpuShinkokuRiyu.TabIndex = 91
        Me.lblKanpuShinkokuRiyu.Text = "１ 還付申告となった主な理由 (該当する事項にチェックを付けてください。)"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine53.Location = New System.Drawing.Point(3, 78)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(235, 32)
        Me.JalnorexLine53.TabIndex = 0
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine54.Location = New System.Drawing.Point(3, 109)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(235, 33)
        Me.JalnorexLine54.TabIndex = 95
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine55.Location = New System.Drawing.Point(238, 78)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(80, 64)
        Me.JalnorexLine55.TabIndex = 97
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine82.LineWidth = 2
        Me.JalnorexLine82.Location = New System.Drawing.Point(2, 782)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(791, 151)
        Me.JalnorexLine82.TabIndex = 130
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine83.LineWidth = 2
        Me.JalnorexLine83.Location = New System.Drawing.Point(2, 77)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(647, 66)
        Me.JalnorexLine83.TabIndex = 131
        Me.JalnorexLine83.TabStop = False
        '
        'lblTanni
        '
        Me.lblTanni.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanni.Location = New System.Drawing.Point(743, 12)
        Me.lblTanni.Name = "lblTanni"
        Me.lblTanni.Size = New System.Drawing.Size(109, 19)
        Me.lblTanni.TabIndex = 70
        Me.lblTanni.Text = "単位：千円"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(864, 75)
        Me.uclFixGuide.TabIndex = 71
        Me.uclFixGuide.TabStop = False
        '
        'frmShzKanpuMeisai
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblTanni)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.lblHojinKojin)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzKanpuMeisai"
        Me.Size = New System.Drawing.Size(864, 595)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblHojinKojin, 0)
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.Controls.SetChildIndex(Me.lblTanni, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlTop.ResumeLayout(False)
        CType(Me.cboKazeiShisanZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKanpuOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanpuOutputKbn.ResumeLayout(False)
        CType(Me.txtkozaNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboYokin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBankName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdYushutsuMeisai.ResumeLayout(False)
        CType(Me.shtYushutsuMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSetsubiToshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMenzeiTorihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSonota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents JalnorexLine53 As JalnorexLine
    Friend WithEvents JalnorexLine54 As JalnorexLine
    Friend WithEvents JalnorexLine55 As JalnorexLine
    Friend WithEvents JalnorexLine56 As JalnorexLine
    Friend WithEvents JalnorexLine57 As JalnorexLine
    Friend WithEvents JalnorexLine62 As JalnorexLine
    Friend WithEvents JalnorexLine82 As JalnorexLine
    Friend WithEvents JalnorexLine83 As JalnorexLine
    Friend WithEvents lblTitle As JalnorexLabel
    Friend WithEvents txtSonota As JalnorexMultiLineTextBox
    Friend WithEvents chkSonota As JalnorexCheckEditor
    Friend WithEvents lblSisanShurui1 As JalnorexLabel
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents lblName As JalnorexLabel
    Friend WithEvents txtAddress As JalnorexMultiLineTextBox
    Friend WithEvents txtName As JalnorexTextEditor
    Friend WithEvents lblAddress As JalnorexLabel
    Friend WithEvents lbltsukanGyosha As JalnorexLabel
    Friend WithEvents lblYushutsuTorihiki2 As JalnorexLabel
    Friend WithEvents txtBankName As JalnorexTextEditor
    Friend WithEvents lblKozaNumber As JalnorexLabel
    Friend WithEvents cboShitenName As JalnorexComboEditor
    Friend WithEvents txtShitenName As JalnorexTextEditor
    Friend WithEvents lblYokin As JalnorexLabel
    Friend WithEvents cboBankName As JalnorexComboEditor
    Friend WithEvents lblKazeiUriageTitle As JalnorexLabel
    Friend WithEvents lblBank As JalnorexLabel
    Friend WithEvents cboYokin As JalnorexComboEditor
    Friend WithEvents pnlTop As JalnorexPanel
    Friend WithEvents chkSetsubiToshi As JalnorexCheckEditor
    Friend WithEvents chkMenzeiTorihiki As JalnorexCheckEditor
    Friend WithEvents lblYushutsuTorihiki1 As JalnorexLabel
    Friend WithEvents lblHojinKojin As JalnorexLabel
    Friend WithEvents lblKazeiShisanTitleHojin As JalnorexLabel
    Friend WithEvents lblYushutsuTitleHojin As JalnorexLabel
    Friend WithEvents lblKazeiShisanTitleKojin As JalnorexLabel
    Friend WithEvents lblYushutsuTitleKojin As JalnorexLabel
    Friend WithEvents lblKanpuShinkokuRiyu As JalnorexLabel
    Friend WithEvents lblTanni As JalnorexLabel
    Friend WithEvents uclFixGuide As JalnorexFixGuide
    Friend WithEvents txtkozaNumber As JalnorexTextEditor
    Friend WithEvents uclKanpuShisanMeisai As uclShzKanpuShisanMeisai
    Friend WithEvents dgdYushutsuMeisai As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtYushutsuMeisai As JalnorexSheetEx
    Friend WithEvents lblKazeiShisanZei As JalnorexLabel
    Friend WithEvents gpbKanpuOutputKbn As JalnorexGroupBox
    Friend WithEvents optKanpuOutputKbn1 As JalnorexRadioButton
    Friend WithEvents optKanpuOutputKbn0 As JalnorexRadioButton
    Friend WithEvents lblKanpuOutputKbn As JalnorexLabel
    Friend WithEvents cboKazeiShisanZei As JalnorexResultComboEditor
    Friend WithEvents lblCaution As JalnorexLabel
End Class
