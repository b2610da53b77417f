Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShzNofushoInput
    Inherits frmShzFormBase


    '''<summary>
    '''InitializeComponent メソッドはデザイナーのサポートに必要です。
    '''コード エディターでこのメソッドの内容を変更しないでください。
    '''</summary>
    Private Sub InitializeComponent()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance
        Dim Appearance123 As Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance20 = New Infragistics.Win.Appearance
        Appearance21 = New Infragistics.Win.Appearance
        Appearance114 = New Infragistics.Win.Appearance
        Appearance116 = New Infragistics.Win.Appearance
        Appearance51 = New Infragistics.Win.Appearance
        Appearance52 = New Infragistics.Win.Appearance
        Appearance62 = New Infragistics.Win.Appearance
        Appearance65 = New Infragistics.Win.Appearance
        Appearance73 = New Infragistics.Win.Appearance
        Appearance115 = New Infragistics.Win.Appearance
        Appearance67 = New Infragistics.Win.Appearance
        Appearance76 = New Infragistics.Win.Appearance
        Appearance78 = New Infragistics.Win.Appearance
        Appearance79 = New Infragistics.Win.Appearance
        Appearance110 = New Infragistics.Win.Appearance
        Appearance118 = New Infragistics.Win.Appearance
        Appearance120 = New Infragistics.Win.Appearance
        Appearance77 = New Infragistics.Win.Appearance
        Appearance119 = New Infragistics.Win.Appearance
        Appearance121 = New Infragistics.Win.Appearance
        Appearance113 = New Infragistics.Win.Appearance
        Appearance122 = New Infragistics.Win.Appearance
        Appearance123 = New Infragistics.Win.Appearance
        Appearance23 = New Infragistics.Win.Appearance
        Appearance24 = New Infragistics.Win.Appearance
        Appearance22 = New Infragistics.Win.Appearance
        Appearance25 = New Infragistics.Win.Appearance
        Appearance26 = New Infragistics.Win.Appearance
        Appearance27 = New Infragistics.Win.Appearance
        Appearance75 = New Infragistics.Win.Appearance
        Appearance28 = New Infragistics.Win.Appearance
        Appearance29 = New Infragistics.Win.Appearance
        Appearance30 = New Infragistics.Win.Appearance
        Me.JalnorexFunctionControl1 = New Framework.UI.JalnorexFunctionControl
        Me.JalnorexHeaderControl1 = New Framework.UI.JalnorexHeaderControl
        Me.JalnorexStatusBar1 = New Framework.UI.JalnorexStatusBar
        Me.txtGokeigaku = New Framework.UI.JalnorexNumericEditor
        Me.linGokeigaku = New Framework.UI.JalnorexLine
        Me.lblGokeigaku = New Framework.UI.JalnorexLabel
        Me.txtEntaizei = New Framework.UI.JalnorexNumericEditor
        Me.linEntaizei = New Framework.UI.JalnorexLine
        Me.lblEntaizei = New Framework.UI.JalnorexLabel
        Me.txtRisiZei = New Framework.UI.JalnorexNumericEditor
        Me.linRisiZei = New Framework.UI.JalnorexLine
        Me.lblRisizei = New Framework.UI.JalnorexLabel
        Me.optSonota = New Framework.UI.JalnorexRadioButton
        Me.lblSonota = New Framework.UI.JalnorexLabel
        Me.optKettei = New Framework.UI.JalnorexRadioButton
        Me.lblKettei = New Framework.UI.JalnorexLabel
        Me.optKosei = New Framework.UI.JalnorexRadioButton
        Me.lblKosei = New Framework.UI.JalnorexLabel
        Me.optSyusei = New Framework.UI.JalnorexRadioButton
        Me.lblSyusei = New Framework.UI.JalnorexLabel
        Me.optKakutei = New Framework.UI.JalnorexRadioButton
        Me.lblKakutei = New Framework.UI.JalnorexLabel
        Me.optTyukan = New Framework.UI.JalnorexRadioButton
        Me.lblTyukan = New Framework.UI.JalnorexLabel
        Me.optYotei2 = New Framework.UI.JalnorexRadioButton
        Me.lblYotei2 = New Framework.UI.JalnorexLabel
        Me.optYotei1 = New Framework.UI.JalnorexRadioButton
        Me.lblYotei1 = New Framework.UI.JalnorexLabel
        Me.pnlNofusho5 = New Framework.UI.JalnorexPanel
        Me.pnlNokiKbn = New Framework.UI.JalnorexPanel
        Me.txtItaruNengappi = New Framework.UI.JalnorexDateTimeEditor2
        Me.txtJiNengappi = New Framework.UI.JalnorexDateTimeEditor2
        Me.lblItaru = New Framework.UI.JalnorexLabel
        Me.lblJi = New Framework.UI.JalnorexLabel
        Me.lblNokiKbn = New Framework.UI.JalnorexLabel
        Me.linJi = New Framework.UI.JalnorexLine
        Me.linItaru = New Framework.UI.JalnorexLine
        Me.linNofusho6 = New Framework.UI.JalnorexLine
        Me.pnlNofusho4 = New Framework.UI.JalnorexPanel
        Me.pnlKasanzei = New Framework.UI.JalnorexPanel
        Me.optKasyosinkoku = New Framework.UI.JalnorexRadioButton
        Me.optMusinkoku = New Framework.UI.JalnorexRadioButton
        Me.optFunofu = New Framework.UI.JalnorexRadioButton
        Me.lblKasyosinkoku = New Framework.UI.JalnorexLabel
        Me.lblMusinkoku = New Framework.UI.JalnorexLabel
        Me.lblFunofu = New Framework.UI.JalnorexLabel
        Me.optGaitoNashi = New Framework.UI.JalnorexRadioButton
        Me.lblGaitoNashi = New Framework.UI.JalnorexLabel
        Me.txtJukasanzei = New Framework.UI.JalnorexNumericEditor
        Me.linJukasanzei = New Framework.UI.JalnorexLine
        Me.lblKasanzei = New Framework.UI.JalnorexLabel
        Me.lblHonzei = New Framework.UI.JalnorexLabel
        Me.lblJukasanzei = New Framework.UI.JalnorexLabel
        Me.lblKasanzei2 = New Framework.UI.JalnorexLabel
        Me.lblKasanzei3 = New Framework.UI.JalnorexLabel
        Me.txtKasanzei = New Framework.UI.JalnorexNumericEditor
        Me.linKasanzei = New Framework.UI.JalnorexLine
        Me.txtHonzei = New Framework.UI.JalnorexResultNumericEditor
        Me.linHonzei = New Framework.UI.JalnorexLine
        Me.linNofusho5 = New Framework.UI.JalnorexLine
        Me.pnlNofusho1 = New Framework.UI.JalnorexPanel
        Me.txtNendo = New Framework.UI.JalnorexResultNumericEditor
        Me.lblNendo2 = New Framework.UI.JalnorexLabel
        Me.txtNendoEra = New Framework.UI.JalnorexResultDateTimeEditor2
        Me.txtZeimokuNo = New Framework.UI.JalnorexNumericEditor
        Me.linZeimokuNo = New Framework.UI.JalnorexLine
        Me.linNendo = New Framework.UI.JalnorexLine
        Me.lblNendo = New Framework.UI.JalnorexLabel
        Me.lblZeimokuNo = New Framework.UI.JalnorexLabel
        Me.txtSeiriNo = New Framework.UI.JalnorexResultTextEditor
        Me.txtZeimusyoNo = New Framework.UI.JalnorexResultTextEditor
        Me.lblZeimusyo = New Framework.UI.JalnorexLabel
        Me.txtZeimusyoName = New Framework.UI.JalnorexResultTextEditor
        Me.linZeimusyoName = New Framework.UI.JalnorexLine
        Me.linZeimusyoNo = New Framework.UI.JalnorexLine
        Me.linSeiriNo = New Framework.UI.JalnorexLine
        Me.lblZeimusyoName = New Framework.UI.JalnorexLabel
        Me.lblSeiriNo = New Framework.UI.JalnorexLabel
        Me.lblZeimusyoNo = New Framework.UI.JalnorexLabel
        Me.linNofusho2 = New Framework.UI.JalnorexLine
        Me.pnlNofusho7 = New Framework.UI.JalnorexPanel
        Me.txtNofushoNo = New Framework.UI.JalnorexTextEditor
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine
        Me.lblNofushoNo = New Framework.UI.JalnorexLabel
        Me.linNofusho1 = New Framework.UI.JalnorexLine
        Me.pnlNofusho3 = New Framework.UI.JalnorexPanel
        Me.lblZeimoku = New Framework.UI.JalnorexLabel
        Me.linNofusho3 = New Framework.UI.JalnorexLine
        Me.linZeimoku = New Framework.UI.JalnorexLine
        Me.pnlNofusho6 = New Framework.UI.JalnorexPanel
        Me.txtTelNo = New Framework.UI.JalnorexTelEditor
        Me.lblFurigana = New Framework.UI.JalnorexLabel
        Me.txtFurigana = New Framework.UI.JalnorexResultTextEditor
        Me.lblFurigana2 = New Framework.UI.JalnorexLabel
        Me.txtAddress = New Framework.UI.JalnorexResultMultiLineTextBox
        Me.txtSimei = New Framework.UI.JalnorexResultTextEditor
        Me.lblTelNo = New Framework.UI.JalnorexLabel
        Me.lblSimei = New Framework.UI.JalnorexLabel
        Me.lblAddress = New Framework.UI.JalnorexLabel
        Me.lblSimei2 = New Framework.UI.JalnorexLabel
        Me.lblAddress2 = New Framework.UI.JalnorexLabel
        Me.linNofusho4 = New Framework.UI.JalnorexLine
        Me.lblInNofusho = New Framework.UI.JalnorexLabel
        Me.btnAffirmation = New Framework.UI.JalnorexButton
        Me.gpbKojoSenjusya = New Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel
        Me.lblZeimoku2 = New Framework.UI.JalnorexLabel
        Me.txtZeimoku = New Framework.UI.JalnorexTextEditor
        CType(Me.txtGokeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaizei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRisiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNofusho5.SuspendLayout()
        Me.pnlNokiKbn.SuspendLayout()
        Me.pnlNofusho4.SuspendLayout()
        Me.pnlKasanzei.SuspendLayout()
        CType(Me.txtJukasanzei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasanzei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHonzei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNofusho1.SuspendLayout()
        CType(Me.txtNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeimokuNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiriNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeimusyoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeimusyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNofusho7.SuspendLayout()
        CType(Me.txtNofushoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNofusho3.SuspendLayout()
        Me.pnlNofusho6.SuspendLayout()
        CType(Me.txtFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSimei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKojoSenjusya, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKojoSenjusya.SuspendLayout()
        CType(Me.txtZeimoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexFunctionControl1
        '
        Me.JalnorexFunctionControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexFunctionControl1.F10KeyText = "確認へ"
        Me.JalnorexFunctionControl1.F12KeyText = "終了"
        Me.JalnorexFunctionControl1.F9KeyText = "出力指示"
        Me.JalnorexFunctionControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexFunctionControl1.Location = New System.Drawing.Point(0, 636)
        Me.JalnorexFunctionControl1.Name = "JalnorexFunctionControl1"
        Me.JalnorexFunctionControl1.SF12KeyText = "全終了"
        Me.JalnorexFunctionControl1.Size = New System.Drawing.Size(1016, 38)
        Me.JalnorexFunctionControl1.TabIndex = 0
        Me.JalnorexFunctionControl1.TabStop = False
        '
        'JalnorexHeaderControl1
        '
        Me.JalnorexHeaderControl1.ActiveSubSystem = ""
        Me.JalnorexHeaderControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexHeaderControl1.BackColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.ColumnColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.IsKanendo = False
        Me.JalnorexHeaderControl1.KanendoImage = Nothing
        Me.JalnorexHeaderControl1.KomonKubun = 1
        Me.JalnorexHeaderControl1.KomonName = ""
        Me.JalnorexHeaderControl1.KomonNumber = ""
        Me.JalnorexHeaderControl1.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexHeaderControl1.Name = "JalnorexHeaderControl1"
        Me.JalnorexHeaderControl1.NendoFrom = ""
        Me.JalnorexHeaderControl1.NendoTo = ""
        Me.JalnorexHeaderControl1.Size = New System.Drawing.Size(1016, 36)
        Me.JalnorexHeaderControl1.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.TabIndex = 0
        Me.JalnorexHeaderControl1.TabStop = False
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 674)
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 22)
        Me.JalnorexStatusBar1.StatusPanelLoad = ""
        Me.JalnorexStatusBar1.TabIndex = 855
        '
        'txtGokeigaku
        '
        Me.txtGokeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtGokeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokeigaku.DisabledForeColor = System.Drawing.SystemColors.ControlText
        Me.txtGokeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "\\", "", "-\\", "", "\\0", "\\0")
        Me.txtGokeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "\\", "", "-\\", "", "\\0", "\\0")
        Me.txtGokeigaku.Location = New System.Drawing.Point(174, 171)
        Me.txtGokeigaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtGokeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokeigaku.Name = "txtGokeigaku"
        Me.txtGokeigaku.ReadOnly = True
        Me.txtGokeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGokeigaku.Size = New System.Drawing.Size(189, 21)
        Me.txtGokeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGokeigaku.TabIndex = 6
        Me.txtGokeigaku.TabStop = False
        Me.txtGokeigaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtGokeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtGokeigaku.Value = Nothing
        '
        'linGokeigaku
        '
        Me.linGokeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linGokeigaku.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linGokeigaku.Location = New System.Drawing.Point(172, 169)
        Me.linGokeigaku.Name = "linGokeigaku"
        Me.linGokeigaku.Size = New System.Drawing.Size(193, 25)
        Me.linGokeigaku.TabIndex = 848
        Me.linGokeigaku.TabStop = False
        '
        'lblGokeigaku
        '
        Appearance88.BorderColor = System.Drawing.Color.Black
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblGokeigaku.Appearance = Appearance88
        Me.lblGokeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGokeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGokeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokeigaku.Location = New System.Drawing.Point(5, 169)
        Me.lblGokeigaku.Name = "lblGokeigaku"
        Me.lblGokeigaku.Size = New System.Drawing.Size(168, 25)
        Me.lblGokeigaku.TabIndex = 846
        Me.lblGokeigaku.Text = "合計額"
        '
        'txtEntaizei
        '
        Me.txtEntaizei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaizei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtEntaizei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtEntaizei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaizei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaizei.Location = New System.Drawing.Point(174, 147)
        Me.txtEntaizei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaizei.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txtEntaizei.Name = "txtEntaizei"
        Me.txtEntaizei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEntaizei.Size = New System.Drawing.Size(189, 21)
        Me.txtEntaizei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei.TabIndex = 5
        Me.txtEntaizei.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtEntaizei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtEntaizei.Value = Nothing
        '
        'linEntaizei
        '
        Me.linEntaizei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linEntaizei.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linEntaizei.Location = New System.Drawing.Point(172, 145)
        Me.linEntaizei.Name = "linEntaizei"
        Me.linEntaizei.Size = New System.Drawing.Size(193, 25)
        Me.linEntaizei.TabIndex = 845
        Me.linEntaizei.TabStop = False
        '
        'lblEntaizei
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblEntaizei.Appearance = Appearance13
        Me.lblEntaizei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEntaizei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEntaizei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEntaizei.Location = New System.Drawing.Point(5, 145)
        Me.lblEntaizei.Name = "lblEntaizei"
        Me.lblEntaizei.Size = New System.Drawing.Size(168, 25)
        Me.lblEntaizei.TabIndex = 843
        Me.lblEntaizei.Text = "延滞税"
        '
        'txtRisiZei
        '
        Me.txtRisiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRisiZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRisiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtRisiZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRisiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRisiZei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtRisiZei.Location = New System.Drawing.Point(174, 123)
        Me.txtRisiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRisiZei.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txtRisiZei.Name = "txtRisiZei"
        Me.txtRisiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRisiZei.Size = New System.Drawing.Size(189, 21)
        Me.txtRisiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRisiZei.TabIndex = 4
        Me.txtRisiZei.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtRisiZei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtRisiZei.Value = Nothing
        '
        'linRisiZei
        '
        Me.linRisiZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linRisiZei.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linRisiZei.Location = New System.Drawing.Point(172, 121)
        Me.linRisiZei.Name = "linRisiZei"
        Me.linRisiZei.Size = New System.Drawing.Size(193, 25)
        Me.linRisiZei.TabIndex = 838
        Me.linRisiZei.TabStop = False
        '
        'lblRisizei
        '
        Appearance89.BorderColor = System.Drawing.Color.Black
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblRisizei.Appearance = Appearance89
        Me.lblRisizei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRisizei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRisizei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRisizei.Location = New System.Drawing.Point(5, 121)
        Me.lblRisizei.Name = "lblRisizei"
        Me.lblRisizei.Size = New System.Drawing.Size(168, 25)
        Me.lblRisizei.TabIndex = 63
        Me.lblRisizei.Text = "利子税"
        '
        'optSonota
        '
        Me.optSonota.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optSonota.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optSonota.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSonota.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optSonota.Location = New System.Drawing.Point(254, 1)
        Me.optSonota.Name = "optSonota"
        Me.optSonota.Size = New System.Drawing.Size(46, 47)
        Me.optSonota.TabIndex = 7
        Me.optSonota.TabStop = True
        Me.optSonota.Text = "その他"
        Me.optSonota.UseVisualStyleBackColor = False
        '
        'lblSonota
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSonota.Appearance = Appearance14
        Me.lblSonota.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSonota.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSonota.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonota.Location = New System.Drawing.Point(252, 0)
        Me.lblSonota.Name = "lblSonota"
        Me.lblSonota.Size = New System.Drawing.Size(50, 50)
        Me.lblSonota.TabIndex = 28
        '
        'optKettei
        '
        Me.optKettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKettei.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKettei.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optKettei.Location = New System.Drawing.Point(218, 1)
        Me.optKettei.Name = "optKettei"
        Me.optKettei.Size = New System.Drawing.Size(33, 47)
        Me.optKettei.TabIndex = 6
        Me.optKettei.TabStop = True
        Me.optKettei.Text = "決定"
        Me.optKettei.UseVisualStyleBackColor = False
        '
        'lblKettei
        '
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKettei.Appearance = Appearance15
        Me.lblKettei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblKettei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKettei.Location = New System.Drawing.Point(216, 0)
        Me.lblKettei.Name = "lblKettei"
        Me.lblKettei.Size = New System.Drawing.Size(37, 50)
        Me.lblKettei.TabIndex = 77
        '
        'optKosei
        '
        Me.optKosei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKosei.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKosei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKosei.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optKosei.Location = New System.Drawing.Point(182, 1)
        Me.optKosei.Name = "optKosei"
        Me.optKosei.Size = New System.Drawing.Size(33, 47)
        Me.optKosei.TabIndex = 5
        Me.optKosei.TabStop = True
        Me.optKosei.Text = "更正"
        Me.optKosei.UseVisualStyleBackColor = False
        '
        'lblKosei
        '
        Appearance16.BorderColor = System.Drawing.Color.Black
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKosei.Appearance = Appearance16
        Me.lblKosei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblKosei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKosei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosei.Location = New System.Drawing.Point(180, 0)
        Me.lblKosei.Name = "lblKosei"
        Me.lblKosei.Size = New System.Drawing.Size(37, 50)
        Me.lblKosei.TabIndex = 75
        '
        'optSyusei
        '
        Me.optSyusei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optSyusei.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optSyusei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSyusei.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optSyusei.Location = New System.Drawing.Point(146, 1)
        Me.optSyusei.Name = "optSyusei"
        Me.optSyusei.Size = New System.Drawing.Size(33, 47)
        Me.optSyusei.TabIndex = 4
        Me.optSyusei.TabStop = True
        Me.optSyusei.Text = "修正申告"
        Me.optSyusei.UseVisualStyleBackColor = False
        '
        'lblSyusei
        '
        Appearance17.BorderColor = System.Drawing.Color.Black
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblSyusei.Appearance = Appearance17
        Me.lblSyusei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblSyusei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSyusei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyusei.Location = New System.Drawing.Point(144, 0)
        Me.lblSyusei.Name = "lblSyusei"
        Me.lblSyusei.Size = New System.Drawing.Size(37, 50)
        Me.lblSyusei.TabIndex = 73
        '
        'optKakutei
        '
        Me.optKakutei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKakutei.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKakutei.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optKakutei.Location = New System.Drawing.Point(110, 1)
        Me.optKakutei.Name = "optKakutei"
        Me.optKakutei.Size = New System.Drawing.Size(33, 47)
        Me.optKakutei.TabIndex = 3
        Me.optKakutei.TabStop = True
        Me.optKakutei.Text = "確定申告"
        Me.optKakutei.UseVisualStyleBackColor = False
        '
        'lblKakutei
        '
        Appearance18.BorderColor = System.Drawing.Color.Black
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKakutei.Appearance = Appearance18
        Me.lblKakutei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblKakutei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakutei.Location = New System.Drawing.Point(108, 0)
        Me.lblKakutei.Name = "lblKakutei"
        Me.lblKakutei.Size = New System.Drawing.Size(37, 50)
        Me.lblKakutei.TabIndex = 71
        '
        'optTyukan
        '
        Me.optTyukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optTyukan.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optTyukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTyukan.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optTyukan.Location = New System.Drawing.Point(74, 1)
        Me.optTyukan.Name = "optTyukan"
        Me.optTyukan.Size = New System.Drawing.Size(33, 47)
        Me.optTyukan.TabIndex = 2
        Me.optTyukan.TabStop = True
        Me.optTyukan.Text = "中間申告"
        Me.optTyukan.UseVisualStyleBackColor = False
        '
        'lblTyukan
        '
        Appearance19.BorderColor = System.Drawing.Color.Black
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblTyukan.Appearance = Appearance19
        Me.lblTyukan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblTyukan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTyukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukan.Location = New System.Drawing.Point(72, 0)
        Me.lblTyukan.Name = "lblTyukan"
        Me.lblTyukan.Size = New System.Drawing.Size(37, 50)
        Me.lblTyukan.TabIndex = 69
        '
        'optYotei2
        '
        Me.optYotei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optYotei2.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optYotei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optYotei2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optYotei2.Location = New System.Drawing.Point(38, 1)
        Me.optYotei2.Name = "optYotei2"
        Me.optYotei2.Size = New System.Drawing.Size(33, 47)
        Me.optYotei2.TabIndex = 1
        Me.optYotei2.TabStop = True
        Me.optYotei2.Text = "予定２期"
        Me.optYotei2.UseVisualStyleBackColor = False
        '
        'lblYotei2
        '
        Appearance20.BorderColor = System.Drawing.Color.Black
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblYotei2.Appearance = Appearance20
        Me.lblYotei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblYotei2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYotei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYotei2.Location = New System.Drawing.Point(36, 0)
        Me.lblYotei2.Name = "lblYotei2"
        Me.lblYotei2.Size = New System.Drawing.Size(37, 50)
        Me.lblYotei2.TabIndex = 67
        '
        'optYotei1
        '
        Me.optYotei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optYotei1.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optYotei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optYotei1.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optYotei1.Location = New System.Drawing.Point(2, 1)
        Me.optYotei1.Name = "optYotei1"
        Me.optYotei1.Size = New System.Drawing.Size(33, 47)
        Me.optYotei1.TabIndex = 0
        Me.optYotei1.TabStop = True
        Me.optYotei1.Text = "予定１期"
        Me.optYotei1.UseVisualStyleBackColor = False
        '
        'lblYotei1
        '
        Appearance21.BorderColor = System.Drawing.Color.Black
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblYotei1.Appearance = Appearance21
        Me.lblYotei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblYotei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYotei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYotei1.Location = New System.Drawing.Point(0, 0)
        Me.lblYotei1.Name = "lblYotei1"
        Me.lblYotei1.Size = New System.Drawing.Size(37, 50)
        Me.lblYotei1.TabIndex = 65
        '
        'pnlNofusho5
        '
        Me.pnlNofusho5.Controls.Add(Me.pnlNokiKbn)
        Me.pnlNofusho5.Controls.Add(Me.txtItaruNengappi)
        Me.pnlNofusho5.Controls.Add(Me.txtJiNengappi)
        Me.pnlNofusho5.Controls.Add(Me.lblItaru)
        Me.pnlNofusho5.Controls.Add(Me.lblJi)
        Me.pnlNofusho5.Controls.Add(Me.lblNokiKbn)
        Me.pnlNofusho5.Controls.Add(Me.linJi)
        Me.pnlNofusho5.Controls.Add(Me.linItaru)
        Me.pnlNofusho5.Controls.Add(Me.linNofusho6)
        Me.pnlNofusho5.Location = New System.Drawing.Point(520, 392)
        Me.pnlNofusho5.Name = "pnlNofusho5"
        Me.pnlNofusho5.Size = New System.Drawing.Size(312, 107)
        Me.pnlNofusho5.TabIndex = 6
        '
        'pnlNokiKbn
        '
        Me.pnlNokiKbn.Controls.Add(Me.optTyukan)
        Me.pnlNokiKbn.Controls.Add(Me.optYotei2)
        Me.pnlNokiKbn.Controls.Add(Me.optKakutei)
        Me.pnlNokiKbn.Controls.Add(Me.optSyusei)
        Me.pnlNokiKbn.Controls.Add(Me.optKosei)
        Me.pnlNokiKbn.Controls.Add(Me.optYotei1)
        Me.pnlNokiKbn.Controls.Add(Me.lblKosei)
        Me.pnlNokiKbn.Controls.Add(Me.optKettei)
        Me.pnlNokiKbn.Controls.Add(Me.lblSyusei)
        Me.pnlNokiKbn.Controls.Add(Me.optSonota)
        Me.pnlNokiKbn.Controls.Add(Me.lblKakutei)
        Me.pnlNokiKbn.Controls.Add(Me.lblYotei1)
        Me.pnlNokiKbn.Controls.Add(Me.lblTyukan)
        Me.pnlNokiKbn.Controls.Add(Me.lblKettei)
        Me.pnlNokiKbn.Controls.Add(Me.lblYotei2)
        Me.pnlNokiKbn.Controls.Add(Me.lblSonota)
        Me.pnlNokiKbn.Location = New System.Drawing.Point(4, 52)
        Me.pnlNokiKbn.Name = "pnlNokiKbn"
        Me.pnlNokiKbn.Size = New System.Drawing.Size(302, 50)
        Me.pnlNokiKbn.TabIndex = 2
        '
        'txtItaruNengappi
        '
        Me.txtItaruNengappi.Day = 0
        Me.txtItaruNengappi.DefaultValue = New Date(CType(0, Long))
        Me.txtItaruNengappi.Era = ""
        Me.txtItaruNengappi.EraNumber = 0
        Me.txtItaruNengappi.EraRangeDate = New Date(CType(0, Long))
        Me.txtItaruNengappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtItaruNengappi.Location = New System.Drawing.Point(112, 30)
        Me.txtItaruNengappi.Month = 0
        Me.txtItaruNengappi.Name = "txtItaruNengappi"
        Me.txtItaruNengappi.Size = New System.Drawing.Size(184, 21)
        Me.txtItaruNengappi.TabIndex = 1
        Me.txtItaruNengappi.Value = New Date(CType(0, Long))
        Me.txtItaruNengappi.Year = 0
        '
        'txtJiNengappi
        '
        Me.txtJiNengappi.Day = 0
        Me.txtJiNengappi.DefaultValue = New Date(CType(0, Long))
        Me.txtJiNengappi.Era = ""
        Me.txtJiNengappi.EraNumber = 0
        Me.txtJiNengappi.EraRangeDate = New Date(CType(0, Long))
        Me.txtJiNengappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtJiNengappi.Location = New System.Drawing.Point(112, 6)
        Me.txtJiNengappi.Month = 0
        Me.txtJiNengappi.Name = "txtJiNengappi"
        Me.txtJiNengappi.Size = New System.Drawing.Size(184, 21)
        Me.txtJiNengappi.TabIndex = 0
        Me.txtJiNengappi.Value = New Date(CType(0, Long))
        Me.txtJiNengappi.Year = 0
        '
        'lblItaru
        '
        Appearance114.BorderColor = System.Drawing.Color.Black
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblItaru.Appearance = Appearance114
        Me.lblItaru.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblItaru.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblItaru.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItaru.Location = New System.Drawing.Point(63, 28)
        Me.lblItaru.Name = "lblItaru"
        Me.lblItaru.Size = New System.Drawing.Size(40, 25)
        Me.lblItaru.TabIndex = 799
        Me.lblItaru.Text = "(至)"
        '
        'lblJi
        '
        Appearance116.BorderColor = System.Drawing.Color.Black
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblJi.Appearance = Appearance116
        Me.lblJi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJi.Location = New System.Drawing.Point(63, 4)
        Me.lblJi.Name = "lblJi"
        Me.lblJi.Size = New System.Drawing.Size(40, 25)
        Me.lblJi.TabIndex = 61
        Me.lblJi.Text = "(自)"
        '
        'lblNokiKbn
        '
        Appearance51.BorderColor = System.Drawing.Color.Black
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblNokiKbn.Appearance = Appearance51
        Me.lblNokiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNokiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNokiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNokiKbn.Location = New System.Drawing.Point(4, 4)
        Me.lblNokiKbn.Name = "lblNokiKbn"
        Me.lblNokiKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNokiKbn.Size = New System.Drawing.Size(60, 49)
        Me.lblNokiKbn.TabIndex = 798
        Me.lblNokiKbn.Text = "納期等の区分"
        '
        'linJi
        '
        Me.linJi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linJi.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linJi.Location = New System.Drawing.Point(102, 4)
        Me.linJi.Name = "linJi"
        Me.linJi.Size = New System.Drawing.Size(204, 25)
        Me.linJi.TabIndex = 842
        Me.linJi.TabStop = False
        '
        'linItaru
        '
        Me.linItaru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linItaru.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linItaru.Location = New System.Drawing.Point(102, 28)
        Me.linItaru.Name = "linItaru"
        Me.linItaru.Size = New System.Drawing.Size(204, 25)
        Me.linItaru.TabIndex = 843
        Me.linItaru.TabStop = False
        '
        'linNofusho6
        '
        Me.linNofusho6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho6.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linNofusho6.LineWidth = 2
        Me.linNofusho6.Location = New System.Drawing.Point(2, 2)
        Me.linNofusho6.Name = "linNofusho6"
        Me.linNofusho6.Size = New System.Drawing.Size(306, 102)
        Me.linNofusho6.TabIndex = 856
        Me.linNofusho6.TabStop = False
        '
        'pnlNofusho4
        '
        Me.pnlNofusho4.Controls.Add(Me.pnlKasanzei)
        Me.pnlNofusho4.Controls.Add(Me.txtRisiZei)
        Me.pnlNofusho4.Controls.Add(Me.txtJukasanzei)
        Me.pnlNofusho4.Controls.Add(Me.linJukasanzei)
        Me.pnlNofusho4.Controls.Add(Me.lblKasanzei)
        Me.pnlNofusho4.Controls.Add(Me.lblHonzei)
        Me.pnlNofusho4.Controls.Add(Me.lblJukasanzei)
        Me.pnlNofusho4.Controls.Add(Me.lblKasanzei2)
        Me.pnlNofusho4.Controls.Add(Me.lblKasanzei3)
        Me.pnlNofusho4.Controls.Add(Me.txtKasanzei)
        Me.pnlNofusho4.Controls.Add(Me.linKasanzei)
        Me.pnlNofusho4.Controls.Add(Me.lblRisizei)
        Me.pnlNofusho4.Controls.Add(Me.lblEntaizei)
        Me.pnlNofusho4.Controls.Add(Me.lblGokeigaku)
        Me.pnlNofusho4.Controls.Add(Me.linRisiZei)
        Me.pnlNofusho4.Controls.Add(Me.txtEntaizei)
        Me.pnlNofusho4.Controls.Add(Me.linEntaizei)
        Me.pnlNofusho4.Controls.Add(Me.txtGokeigaku)
        Me.pnlNofusho4.Controls.Add(Me.linGokeigaku)
        Me.pnlNofusho4.Controls.Add(Me.txtHonzei)
        Me.pnlNofusho4.Controls.Add(Me.linHonzei)
        Me.pnlNofusho4.Controls.Add(Me.linNofusho5)
        Me.pnlNofusho4.Location = New System.Drawing.Point(520, 176)
        Me.pnlNofusho4.Name = "pnlNofusho4"
        Me.pnlNofusho4.Size = New System.Drawing.Size(370, 200)
        Me.pnlNofusho4.TabIndex = 5
        '
        'pnlKasanzei
        '
        Me.pnlKasanzei.Controls.Add(Me.optKasyosinkoku)
        Me.pnlKasanzei.Controls.Add(Me.optMusinkoku)
        Me.pnlKasanzei.Controls.Add(Me.optFunofu)
        Me.pnlKasanzei.Controls.Add(Me.lblKasyosinkoku)
        Me.pnlKasanzei.Controls.Add(Me.lblMusinkoku)
        Me.pnlKasanzei.Controls.Add(Me.lblFunofu)
        Me.pnlKasanzei.Controls.Add(Me.optGaitoNashi)
        Me.pnlKasanzei.Controls.Add(Me.lblGaitoNashi)
        Me.pnlKasanzei.Location = New System.Drawing.Point(7, 70)
        Me.pnlKasanzei.Name = "pnlKasanzei"
        Me.pnlKasanzei.Size = New System.Drawing.Size(144, 50)
        Me.pnlKasanzei.TabIndex = 2
        '
        'optKasyosinkoku
        '
        Me.optKasyosinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKasyosinkoku.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKasyosinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKasyosinkoku.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optKasyosinkoku.Location = New System.Drawing.Point(109, 2)
        Me.optKasyosinkoku.Name = "optKasyosinkoku"
        Me.optKasyosinkoku.Size = New System.Drawing.Size(33, 46)
        Me.optKasyosinkoku.TabIndex = 3
        Me.optKasyosinkoku.TabStop = True
        Me.optKasyosinkoku.Text = "過少申告"
        Me.optKasyosinkoku.UseVisualStyleBackColor = False
        '
        'optMusinkoku
        '
        Me.optMusinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optMusinkoku.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optMusinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMusinkoku.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optMusinkoku.Location = New System.Drawing.Point(73, 2)
        Me.optMusinkoku.Name = "optMusinkoku"
        Me.optMusinkoku.Size = New System.Drawing.Size(33, 46)
        Me.optMusinkoku.TabIndex = 2
        Me.optMusinkoku.TabStop = True
        Me.optMusinkoku.Text = "無申告"
        Me.optMusinkoku.UseVisualStyleBackColor = False
        '
        'optFunofu
        '
        Me.optFunofu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optFunofu.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optFunofu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFunofu.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optFunofu.Location = New System.Drawing.Point(37, 2)
        Me.optFunofu.Name = "optFunofu"
        Me.optFunofu.Size = New System.Drawing.Size(33, 46)
        Me.optFunofu.TabIndex = 1
        Me.optFunofu.TabStop = True
        Me.optFunofu.Text = "不納付"
        Me.optFunofu.UseVisualStyleBackColor = False
        '
        'lblKasyosinkoku
        '
        Appearance52.BorderColor = System.Drawing.Color.Black
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblKasyosinkoku.Appearance = Appearance52
        Me.lblKasyosinkoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblKasyosinkoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKasyosinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasyosinkoku.Location = New System.Drawing.Point(107, 0)
        Me.lblKasyosinkoku.Name = "lblKasyosinkoku"
        Me.lblKasyosinkoku.Size = New System.Drawing.Size(37, 50)
        Me.lblKasyosinkoku.TabIndex = 67
        '
        'lblMusinkoku
        '
        Appearance62.BorderColor = System.Drawing.Color.Black
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblMusinkoku.Appearance = Appearance62
        Me.lblMusinkoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblMusinkoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMusinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMusinkoku.Location = New System.Drawing.Point(71, 0)
        Me.lblMusinkoku.Name = "lblMusinkoku"
        Me.lblMusinkoku.Size = New System.Drawing.Size(37, 50)
        Me.lblMusinkoku.TabIndex = 65
        '
        'lblFunofu
        '
        Appearance65.BorderColor = System.Drawing.Color.Black
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblFunofu.Appearance = Appearance65
        Me.lblFunofu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblFunofu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFunofu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunofu.Location = New System.Drawing.Point(35, 0)
        Me.lblFunofu.Name = "lblFunofu"
        Me.lblFunofu.Size = New System.Drawing.Size(37, 50)
        Me.lblFunofu.TabIndex = 63
        '
        'optGaitoNashi
        '
        Me.optGaitoNashi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optGaitoNashi.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optGaitoNashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optGaitoNashi.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optGaitoNashi.Location = New System.Drawing.Point(1, 2)
        Me.optGaitoNashi.Name = "optGaitoNashi"
        Me.optGaitoNashi.Size = New System.Drawing.Size(33, 46)
        Me.optGaitoNashi.TabIndex = 0
        Me.optGaitoNashi.TabStop = True
        Me.optGaitoNashi.Text = "該当なし"
        Me.optGaitoNashi.UseVisualStyleBackColor = False
        '
        'lblGaitoNashi
        '
        Appearance73.BorderColor = System.Drawing.Color.Black
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblGaitoNashi.Appearance = Appearance73
        Me.lblGaitoNashi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblGaitoNashi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGaitoNashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaitoNashi.Location = New System.Drawing.Point(0, 0)
        Me.lblGaitoNashi.Name = "lblGaitoNashi"
        Me.lblGaitoNashi.Size = New System.Drawing.Size(37, 50)
        Me.lblGaitoNashi.TabIndex = 856
        '
        'txtJukasanzei
        '
        Me.txtJukasanzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJukasanzei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJukasanzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtJukasanzei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJukasanzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJukasanzei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtJukasanzei.Location = New System.Drawing.Point(174, 30)
        Me.txtJukasanzei.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtJukasanzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJukasanzei.Name = "txtJukasanzei"
        Me.txtJukasanzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJukasanzei.Size = New System.Drawing.Size(189, 21)
        Me.txtJukasanzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJukasanzei.TabIndex = 1
        Me.txtJukasanzei.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJukasanzei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJukasanzei.Value = Nothing
        '
        'linJukasanzei
        '
        Me.linJukasanzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linJukasanzei.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linJukasanzei.Location = New System.Drawing.Point(172, 28)
        Me.linJukasanzei.Name = "linJukasanzei"
        Me.linJukasanzei.Size = New System.Drawing.Size(193, 25)
        Me.linJukasanzei.TabIndex = 840
        Me.linJukasanzei.TabStop = False
        '
        'lblKasanzei
        '
        Appearance115.BorderColor = System.Drawing.Color.Black
        Appearance115.TextHAlignAsString = "Left"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblKasanzei.Appearance = Appearance115
        Me.lblKasanzei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKasanzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanzei.Location = New System.Drawing.Point(152, 78)
        Me.lblKasanzei.Name = "lblKasanzei"
        Me.lblKasanzei.Size = New System.Drawing.Size(15, 35)
        Me.lblKasanzei.TabIndex = 69
        Me.lblKasanzei.Text = "加算税"
        '
        'lblHonzei
        '
        Appearance67.BorderColor = System.Drawing.Color.Black
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblHonzei.Appearance = Appearance67
        Me.lblHonzei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHonzei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHonzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHonzei.Location = New System.Drawing.Point(5, 4)
        Me.lblHonzei.Name = "lblHonzei"
        Me.lblHonzei.Size = New System.Drawing.Size(168, 25)
        Me.lblHonzei.TabIndex = 61
        Me.lblHonzei.Text = "本　　税"
        '
        'lblJukasanzei
        '
        Appearance76.BorderColor = System.Drawing.Color.Black
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblJukasanzei.Appearance = Appearance76
        Me.lblJukasanzei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJukasanzei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJukasanzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJukasanzei.Location = New System.Drawing.Point(5, 28)
        Me.lblJukasanzei.Name = "lblJukasanzei"
        Me.lblJukasanzei.Size = New System.Drawing.Size(168, 25)
        Me.lblJukasanzei.TabIndex = 7
        Me.lblJukasanzei.Text = "重加算税"
        '
        'lblKasanzei2
        '
        Appearance78.BorderColor = System.Drawing.Color.Black
        Appearance78.TextHAlignAsString = "Left"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblKasanzei2.Appearance = Appearance78
        Me.lblKasanzei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKasanzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanzei2.Location = New System.Drawing.Point(21, 55)
        Me.lblKasanzei2.Name = "lblKasanzei2"
        Me.lblKasanzei2.Size = New System.Drawing.Size(85, 16)
        Me.lblKasanzei2.TabIndex = 18
        Me.lblKasanzei2.Text = "該当項目に○印"
        '
        'lblKasanzei3
        '
        Appearance79.BorderColor = System.Drawing.Color.Black
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblKasanzei3.Appearance = Appearance79
        Me.lblKasanzei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKasanzei3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKasanzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanzei3.Location = New System.Drawing.Point(5, 52)
        Me.lblKasanzei3.Name = "lblKasanzei3"
        Me.lblKasanzei3.Size = New System.Drawing.Size(168, 70)
        Me.lblKasanzei3.TabIndex = 11
        '
        'txtKasanzei
        '
        Me.txtKasanzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanzei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKasanzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKasanzei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasanzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanzei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKasanzei.Location = New System.Drawing.Point(174, 78)
        Me.txtKasanzei.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKasanzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanzei.Name = "txtKasanzei"
        Me.txtKasanzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKasanzei.Size = New System.Drawing.Size(189, 21)
        Me.txtKasanzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasanzei.TabIndex = 3
        Me.txtKasanzei.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKasanzei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKasanzei.Value = Nothing
        '
        'linKasanzei
        '
        Me.linKasanzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linKasanzei.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linKasanzei.Location = New System.Drawing.Point(172, 52)
        Me.linKasanzei.Name = "linKasanzei"
        Me.linKasanzei.Size = New System.Drawing.Size(193, 70)
        Me.linKasanzei.TabIndex = 90
        Me.linKasanzei.TabStop = False
        '
        'txtHonzei
        '
        Me.txtHonzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHonzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHonzei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHonzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHonzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtHonzei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHonzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHonzei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtHonzei.Location = New System.Drawing.Point(174, 6)
        Me.txtHonzei.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtHonzei.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHonzei.Name = "txtHonzei"
        Me.txtHonzei.ReadOnly = True
        Me.txtHonzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHonzei.Size = New System.Drawing.Size(189, 21)
        Me.txtHonzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHonzei.TabIndex = 0
        Me.txtHonzei.Value = Nothing
        '
        'linHonzei
        '
        Me.linHonzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linHonzei.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linHonzei.Location = New System.Drawing.Point(172, 4)
        Me.linHonzei.Name = "linHonzei"
        Me.linHonzei.Size = New System.Drawing.Size(193, 25)
        Me.linHonzei.TabIndex = 838
        Me.linHonzei.TabStop = False
        '
        'linNofusho5
        '
        Me.linNofusho5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho5.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linNofusho5.LineWidth = 2
        Me.linNofusho5.Location = New System.Drawing.Point(3, 2)
        Me.linNofusho5.Name = "linNofusho5"
        Me.linNofusho5.Size = New System.Drawing.Size(364, 194)
        Me.linNofusho5.TabIndex = 0
        Me.linNofusho5.TabStop = False
        '
        'pnlNofusho1
        '
        Me.pnlNofusho1.Controls.Add(Me.txtNendo)
        Me.pnlNofusho1.Controls.Add(Me.lblNendo2)
        Me.pnlNofusho1.Controls.Add(Me.txtNendoEra)
        Me.pnlNofusho1.Controls.Add(Me.txtZeimokuNo)
        Me.pnlNofusho1.Controls.Add(Me.linZeimokuNo)
        Me.pnlNofusho1.Controls.Add(Me.linNendo)
        Me.pnlNofusho1.Controls.Add(Me.lblNendo)
        Me.pnlNofusho1.Controls.Add(Me.lblZeimokuNo)
        Me.pnlNofusho1.Controls.Add(Me.txtSeiriNo)
        Me.pnlNofusho1.Controls.Add(Me.txtZeimusyoNo)
        Me.pnlNofusho1.Controls.Add(Me.lblZeimusyo)
        Me.pnlNofusho1.Controls.Add(Me.txtZeimusyoName)
        Me.pnlNofusho1.Controls.Add(Me.linZeimusyoName)
        Me.pnlNofusho1.Controls.Add(Me.linZeimusyoNo)
        Me.pnlNofusho1.Controls.Add(Me.linSeiriNo)
        Me.pnlNofusho1.Controls.Add(Me.lblZeimusyoName)
        Me.pnlNofusho1.Controls.Add(Me.lblSeiriNo)
        Me.pnlNofusho1.Controls.Add(Me.lblZeimusyoNo)
        Me.pnlNofusho1.Controls.Add(Me.linNofusho2)
        Me.pnlNofusho1.Location = New System.Drawing.Point(160, 88)
        Me.pnlNofusho1.Name = "pnlNofusho1"
        Me.pnlNofusho1.Size = New System.Drawing.Size(672, 58)
        Me.pnlNofusho1.TabIndex = 1
        '
        'txtNendo
        '
        Me.txtNendo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNendo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNendo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNendo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtNendo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNendo.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtNendo.Location = New System.Drawing.Point(68, 30)
        Me.txtNendo.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtNendo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNendo.Name = "txtNendo"
        Me.txtNendo.ReadOnly = True
        Me.txtNendo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNendo.Size = New System.Drawing.Size(36, 21)
        Me.txtNendo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNendo.TabIndex = 1
        Me.txtNendo.Value = Nothing
        '
        'lblNendo2
        '
        Appearance110.BorderColor = System.Drawing.Color.Black
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblNendo2.Appearance = Appearance110
        Me.lblNendo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNendo2.Location = New System.Drawing.Point(102, 31)
        Me.lblNendo2.Name = "lblNendo2"
        Me.lblNendo2.Size = New System.Drawing.Size(41, 21)
        Me.lblNendo2.TabIndex = 861
        Me.lblNendo2.Text = "年度"
        '
        'txtNendoEra
        '
        Me.txtNendoEra.Day = 0
        Me.txtNendoEra.DefaultValue = New Date(CType(0, Long))
        Me.txtNendoEra.Era = "令和"
        Me.txtNendoEra.EraNumber = 5
        Me.txtNendoEra.EraRangeDate = New Date(CType(0, Long))
        Me.txtNendoEra.EraSetting = True
        Me.txtNendoEra.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNendoEra.Location = New System.Drawing.Point(7, 30)
        Me.txtNendoEra.Month = 0
        Me.txtNendoEra.Name = "txtNendoEra"
        Me.txtNendoEra.Size = New System.Drawing.Size(60, 21)
        Me.txtNendoEra.SpaceDay = True
        Me.txtNendoEra.SpaceMonth = True
        Me.txtNendoEra.SpaceYear = True
        Me.txtNendoEra.TabIndex = 0
        Me.txtNendoEra.Value = New Date(CType(0, Long))
        Me.txtNendoEra.VisibleDay = False
        Me.txtNendoEra.VisibleMonth = False
        Me.txtNendoEra.VisibleYear = False
        Me.txtNendoEra.Year = 0
        '
        'txtZeimokuNo
        '
        Me.txtZeimokuNo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeimokuNo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeimokuNo.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtZeimokuNo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("000", "", "", "-", "", "0", "")
        Me.txtZeimokuNo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeimokuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimokuNo.Format = New GrapeCity.Win.Input.NumberDisplayFormat("000", "", "", "-", "", "0", "")
        Me.txtZeimokuNo.Location = New System.Drawing.Point(147, 30)
        Me.txtZeimokuNo.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtZeimokuNo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeimokuNo.Name = "txtZeimokuNo"
        Me.txtZeimokuNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeimokuNo.Size = New System.Drawing.Size(66, 21)
        Me.txtZeimokuNo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeimokuNo.TabIndex = 2
        Me.txtZeimokuNo.Value = Nothing
        '
        'linZeimokuNo
        '
        Me.linZeimokuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linZeimokuNo.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linZeimokuNo.Location = New System.Drawing.Point(145, 28)
        Me.linZeimokuNo.Name = "linZeimokuNo"
        Me.linZeimokuNo.Size = New System.Drawing.Size(70, 25)
        Me.linZeimokuNo.TabIndex = 858
        Me.linZeimokuNo.TabStop = False
        '
        'linNendo
        '
        Me.linNendo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linNendo.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linNendo.Location = New System.Drawing.Point(5, 28)
        Me.linNendo.Name = "linNendo"
        Me.linNendo.Size = New System.Drawing.Size(141, 25)
        Me.linNendo.TabIndex = 859
        Me.linNendo.TabStop = False
        '
        'lblNendo
        '
        Appearance118.BorderColor = System.Drawing.Color.Black
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblNendo.Appearance = Appearance118
        Me.lblNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNendo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNendo.Location = New System.Drawing.Point(5, 4)
        Me.lblNendo.Name = "lblNendo"
        Me.lblNendo.Size = New System.Drawing.Size(141, 25)
        Me.lblNendo.TabIndex = 856
        Me.lblNendo.Text = "年　度"
        '
        'lblZeimokuNo
        '
        Appearance120.BorderColor = System.Drawing.Color.Black
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblZeimokuNo.Appearance = Appearance120
        Me.lblZeimokuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimokuNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimokuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimokuNo.Location = New System.Drawing.Point(145, 4)
        Me.lblZeimokuNo.Name = "lblZeimokuNo"
        Me.lblZeimokuNo.Size = New System.Drawing.Size(70, 25)
        Me.lblZeimokuNo.TabIndex = 857
        Me.lblZeimokuNo.Text = "税目番号"
        '
        'txtSeiriNo
        '
        Me.txtSeiriNo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeiriNo.HighlightText = True
        Me.txtSeiriNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiriNo.Location = New System.Drawing.Point(545, 30)
        Me.txtSeiriNo.MaxHistoryCount = 0
        Me.txtSeiriNo.MaxLength = 8
        Me.txtSeiriNo.Name = "txtSeiriNo"
        Me.txtSeiriNo.ReadOnly = True
        Me.txtSeiriNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSeiriNo.Size = New System.Drawing.Size(112, 21)
        Me.txtSeiriNo.TabIndex = 5
        '
        'txtZeimusyoNo
        '
        Me.txtZeimusyoNo.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtZeimusyoNo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeimusyoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimusyoNo.Format = "9"
        Me.txtZeimusyoNo.HighlightText = True
        Me.txtZeimusyoNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeimusyoNo.Location = New System.Drawing.Point(430, 30)
        Me.txtZeimusyoNo.MaxLength = 8
        Me.txtZeimusyoNo.Name = "txtZeimusyoNo"
        Me.txtZeimusyoNo.ReadOnly = True
        Me.txtZeimusyoNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeimusyoNo.Size = New System.Drawing.Size(112, 21)
        Me.txtZeimusyoNo.TabIndex = 4
        '
        'lblZeimusyo
        '
        Appearance77.BorderColor = System.Drawing.Color.Black
        Appearance77.TextHAlignAsString = "Left"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblZeimusyo.Appearance = Appearance77
        Me.lblZeimusyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimusyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimusyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimusyo.Location = New System.Drawing.Point(383, 28)
        Me.lblZeimusyo.Name = "lblZeimusyo"
        Me.lblZeimusyo.Size = New System.Drawing.Size(46, 25)
        Me.lblZeimusyo.TabIndex = 446
        Me.lblZeimusyo.Text = "税務署"
        '
        'txtZeimusyoName
        '
        Me.txtZeimusyoName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeimusyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimusyoName.HighlightText = True
        Me.txtZeimusyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimusyoName.Location = New System.Drawing.Point(216, 30)
        Me.txtZeimusyoName.MaxHistoryCount = 0
        Me.txtZeimusyoName.MaxLength = 20
        Me.txtZeimusyoName.Name = "txtZeimusyoName"
        Me.txtZeimusyoName.ReadOnly = True
        Me.txtZeimusyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeimusyoName.Size = New System.Drawing.Size(166, 21)
        Me.txtZeimusyoName.TabIndex = 3
        Me.txtZeimusyoName.TextHAlign = CType(0, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtZeimusyoName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'linZeimusyoName
        '
        Me.linZeimusyoName.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linZeimusyoName.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linZeimusyoName.Location = New System.Drawing.Point(214, 28)
        Me.linZeimusyoName.Name = "linZeimusyoName"
        Me.linZeimusyoName.Size = New System.Drawing.Size(170, 25)
        Me.linZeimusyoName.TabIndex = 841
        Me.linZeimusyoName.TabStop = False
        '
        'linZeimusyoNo
        '
        Me.linZeimusyoNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linZeimusyoNo.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linZeimusyoNo.Location = New System.Drawing.Point(428, 28)
        Me.linZeimusyoNo.Name = "linZeimusyoNo"
        Me.linZeimusyoNo.Size = New System.Drawing.Size(116, 25)
        Me.linZeimusyoNo.TabIndex = 839
        Me.linZeimusyoNo.TabStop = False
        '
        'linSeiriNo
        '
        Me.linSeiriNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linSeiriNo.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linSeiriNo.Location = New System.Drawing.Point(543, 28)
        Me.linSeiriNo.Name = "linSeiriNo"
        Me.linSeiriNo.Size = New System.Drawing.Size(116, 25)
        Me.linSeiriNo.TabIndex = 6
        Me.linSeiriNo.TabStop = False
        '
        'lblZeimusyoName
        '
        Appearance119.BorderColor = System.Drawing.Color.Black
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblZeimusyoName.Appearance = Appearance119
        Me.lblZeimusyoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimusyoName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimusyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimusyoName.Location = New System.Drawing.Point(214, 4)
        Me.lblZeimusyoName.Name = "lblZeimusyoName"
        Me.lblZeimusyoName.Size = New System.Drawing.Size(215, 25)
        Me.lblZeimusyoName.TabIndex = 63
        Me.lblZeimusyoName.Text = "税　務　署　名"
        '
        'lblSeiriNo
        '
        Appearance121.BorderColor = System.Drawing.Color.Black
        Appearance121.TextHAlignAsString = "Center"
        Appearance121.TextVAlignAsString = "Middle"
        Me.lblSeiriNo.Appearance = Appearance121
        Me.lblSeiriNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeiriNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeiriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriNo.Location = New System.Drawing.Point(543, 4)
        Me.lblSeiriNo.Name = "lblSeiriNo"
        Me.lblSeiriNo.Size = New System.Drawing.Size(116, 25)
        Me.lblSeiriNo.TabIndex = 11
        Me.lblSeiriNo.Text = "整 理 番 号"
        '
        'lblZeimusyoNo
        '
        Appearance113.BorderColor = System.Drawing.Color.Black
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblZeimusyoNo.Appearance = Appearance113
        Me.lblZeimusyoNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimusyoNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimusyoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimusyoNo.Location = New System.Drawing.Point(428, 4)
        Me.lblZeimusyoNo.Name = "lblZeimusyoNo"
        Me.lblZeimusyoNo.Size = New System.Drawing.Size(116, 25)
        Me.lblZeimusyoNo.TabIndex = 840
        Me.lblZeimusyoNo.Text = "税 務 署 番 号"
        '
        'linNofusho2
        '
        Me.linNofusho2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho2.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linNofusho2.LineWidth = 2
        Me.linNofusho2.Location = New System.Drawing.Point(3, 2)
        Me.linNofusho2.Name = "linNofusho2"
        Me.linNofusho2.Size = New System.Drawing.Size(658, 53)
        Me.linNofusho2.TabIndex = 0
        Me.linNofusho2.TabStop = False
        '
        'pnlNofusho7
        '
        Me.pnlNofusho7.Controls.Add(Me.txtNofushoNo)
        Me.pnlNofusho7.Controls.Add(Me.JalnorexLine1)
        Me.pnlNofusho7.Controls.Add(Me.lblNofushoNo)
        Me.pnlNofusho7.Controls.Add(Me.linNofusho1)
        Me.pnlNofusho7.Location = New System.Drawing.Point(40, 88)
        Me.pnlNofusho7.Name = "pnlNofusho7"
        Me.pnlNofusho7.Size = New System.Drawing.Size(93, 58)
        Me.pnlNofusho7.TabIndex = 0
        '
        'txtNofushoNo
        '
        Me.txtNofushoNo.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtNofushoNo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoNo.Format = "9"
        Me.txtNofushoNo.HighlightText = True
        Me.txtNofushoNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNofushoNo.Location = New System.Drawing.Point(6, 30)
        Me.txtNofushoNo.MaxLength = 5
        Me.txtNofushoNo.Name = "txtNofushoNo"
        Me.txtNofushoNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofushoNo.Size = New System.Drawing.Size(81, 21)
        Me.txtNofushoNo.TabIndex = 0
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.JalnorexLine1.Location = New System.Drawing.Point(4, 28)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(85, 25)
        Me.JalnorexLine1.TabIndex = 859
        Me.JalnorexLine1.TabStop = False
        '
        'lblNofushoNo
        '
        Appearance122.BorderColor = System.Drawing.Color.Black
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblNofushoNo.Appearance = Appearance122
        Me.lblNofushoNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNofushoNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNofushoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoNo.Location = New System.Drawing.Point(4, 4)
        Me.lblNofushoNo.Name = "lblNofushoNo"
        Me.lblNofushoNo.Size = New System.Drawing.Size(85, 25)
        Me.lblNofushoNo.TabIndex = 1
        Me.lblNofushoNo.Text = "納付書番号"
        '
        'linNofusho1
        '
        Me.linNofusho1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho1.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linNofusho1.LineWidth = 2
        Me.linNofusho1.Location = New System.Drawing.Point(2, 2)
        Me.linNofusho1.Name = "linNofusho1"
        Me.linNofusho1.Size = New System.Drawing.Size(89, 53)
        Me.linNofusho1.TabIndex = 0
        Me.linNofusho1.TabStop = False
        '
        'pnlNofusho3
        '
        Me.pnlNofusho3.Controls.Add(Me.lblZeimoku)
        Me.pnlNofusho3.Controls.Add(Me.linNofusho3)
        Me.pnlNofusho3.Location = New System.Drawing.Point(40, 184)
        Me.pnlNofusho3.Name = "pnlNofusho3"
        Me.pnlNofusho3.Size = New System.Drawing.Size(297, 34)
        Me.pnlNofusho3.TabIndex = 2
        '
        'lblZeimoku
        '
        Appearance123.BorderColor = System.Drawing.Color.Black
        Appearance123.TextHAlignAsString = "Center"
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblZeimoku.Appearance = Appearance123
        Me.lblZeimoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimoku.Location = New System.Drawing.Point(3, 4)
        Me.lblZeimoku.Name = "lblZeimoku"
        Me.lblZeimoku.Size = New System.Drawing.Size(40, 25)
        Me.lblZeimoku.TabIndex = 61
        Me.lblZeimoku.Text = "税目"
        '
        'linNofusho3
        '
        Me.linNofusho3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho3.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linNofusho3.LineWidth = 2
        Me.linNofusho3.Location = New System.Drawing.Point(1, 2)
        Me.linNofusho3.Name = "linNofusho3"
        Me.linNofusho3.Size = New System.Drawing.Size(293, 29)
        Me.linNofusho3.TabIndex = 0
        Me.linNofusho3.TabStop = False
        '
        'linZeimoku
        '
        Me.linZeimoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linZeimoku.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linZeimoku.Location = New System.Drawing.Point(84, 184)
        Me.linZeimoku.Name = "linZeimoku"
        Me.linZeimoku.Size = New System.Drawing.Size(251, 25)
        Me.linZeimoku.TabIndex = 842
        Me.linZeimoku.TabStop = False
        '
        'pnlNofusho6
        '
        Me.pnlNofusho6.Controls.Add(Me.txtTelNo)
        Me.pnlNofusho6.Controls.Add(Me.lblFurigana)
        Me.pnlNofusho6.Controls.Add(Me.txtFurigana)
        Me.pnlNofusho6.Controls.Add(Me.lblFurigana2)
        Me.pnlNofusho6.Controls.Add(Me.txtAddress)
        Me.pnlNofusho6.Controls.Add(Me.txtSimei)
        Me.pnlNofusho6.Controls.Add(Me.lblTelNo)
        Me.pnlNofusho6.Controls.Add(Me.lblSimei)
        Me.pnlNofusho6.Controls.Add(Me.lblAddress)
        Me.pnlNofusho6.Controls.Add(Me.lblSimei2)
        Me.pnlNofusho6.Controls.Add(Me.lblAddress2)
        Me.pnlNofusho6.Controls.Add(Me.linNofusho4)
        Me.pnlNofusho6.Location = New System.Drawing.Point(40, 256)
        Me.pnlNofusho6.Name = "pnlNofusho6"
        Me.pnlNofusho6.Size = New System.Drawing.Size(426, 172)
        Me.pnlNofusho6.TabIndex = 4
        '
        'txtTelNo
        '
        Me.txtTelNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtTelNo.IsOverWrite = False
        Me.txtTelNo.Location = New System.Drawing.Point(238, 10)
        Me.txtTelNo.Name = "txtTelNo"
        Me.txtTelNo.Size = New System.Drawing.Size(153, 20)
        Me.txtTelNo.TabIndex = 0
        Me.txtTelNo.Tel = ""
        Me.txtTelNo.Tel1 = ""
        Me.txtTelNo.Tel2 = ""
        Me.txtTelNo.Tel3 = ""
        Me.txtTelNo.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNo.Value = ""
        '
        'lblFurigana
        '
        Appearance23.BorderColor = System.Drawing.Color.Black
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblFurigana.Appearance = Appearance23
        Me.lblFurigana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFurigana.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.7!)
        Me.lblFurigana.Location = New System.Drawing.Point(4, 125)
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFurigana.Size = New System.Drawing.Size(30, 40)
        Me.lblFurigana.TabIndex = 857
        Me.lblFurigana.Text = "フリガナ"
        '
        'txtFurigana
        '
        Me.txtFurigana.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFurigana.HighlightText = True
        Me.txtFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtFurigana.Location = New System.Drawing.Point(38, 141)
        Me.txtFurigana.MaxHistoryCount = 0
        Me.txtFurigana.MaxLength = 40
        Me.txtFurigana.Name = "txtFurigana"
        Me.txtFurigana.ReadOnly = True
        Me.txtFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFurigana.Size = New System.Drawing.Size(315, 21)
        Me.txtFurigana.TabIndex = 3
        Me.txtFurigana.TextHAlign = CType(0, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtFurigana.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblFurigana2
        '
        Appearance24.BorderColor = System.Drawing.Color.Black
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Bottom"
        Me.lblFurigana2.Appearance = Appearance24
        Me.lblFurigana2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFurigana2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFurigana2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFurigana2.Location = New System.Drawing.Point(33, 125)
        Me.lblFurigana2.Name = "lblFurigana2"
        Me.lblFurigana2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFurigana2.Size = New System.Drawing.Size(389, 40)
        Me.lblFurigana2.TabIndex = 856
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress.HighlightText = True
        Me.txtAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtAddress.IsScaleChanging = False
        Me.txtAddress.Location = New System.Drawing.Point(38, 40)
        Me.txtAddress.MaxLength = 40
        Me.txtAddress.MaxRow = 2
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ReadOnly = True
        Me.txtAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtAddress.Size = New System.Drawing.Size(330, 42)
        Me.txtAddress.TabIndex = 1
        Me.txtAddress.TextHAlign = CType(0, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtAddress.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtSimei
        '
        Me.txtSimei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSimei.HighlightText = True
        Me.txtSimei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSimei.Location = New System.Drawing.Point(38, 102)
        Me.txtSimei.MaxHistoryCount = 0
        Me.txtSimei.MaxLength = 30
        Me.txtSimei.Name = "txtSimei"
        Me.txtSimei.ReadOnly = True
        Me.txtSimei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSimei.Size = New System.Drawing.Size(315, 21)
        Me.txtSimei.TabIndex = 2
        Me.txtSimei.TextHAlign = CType(0, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSimei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblTelNo
        '
        Appearance22.BorderColor = System.Drawing.Color.Black
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblTelNo.Appearance = Appearance22
        Me.lblTelNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTelNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTelNo.Location = New System.Drawing.Point(176, 12)
        Me.lblTelNo.Name = "lblTelNo"
        Me.lblTelNo.Size = New System.Drawing.Size(72, 16)
        Me.lblTelNo.TabIndex = 844
        Me.lblTelNo.Text = "電話番号："
        '
        'lblSimei
        '
        Appearance25.BorderColor = System.Drawing.Color.Black
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblSimei.Appearance = Appearance25
        Me.lblSimei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSimei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSimei.Location = New System.Drawing.Point(4, 86)
        Me.lblSimei.Name = "lblSimei"
        Me.lblSimei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSimei.Size = New System.Drawing.Size(30, 40)
        Me.lblSimei.TabIndex = 800
        Me.lblSimei.Text = "氏名"
        '
        'lblAddress
        '
        Appearance26.BorderColor = System.Drawing.Color.Black
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblAddress.Appearance = Appearance26
        Me.lblAddress.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblAddress.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(4, 4)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddress.Size = New System.Drawing.Size(30, 83)
        Me.lblAddress.TabIndex = 798
        Me.lblAddress.Text = "住所"
        '
        'lblSimei2
        '
        Appearance27.BorderColor = System.Drawing.Color.Black
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Bottom"
        Me.lblSimei2.Appearance = Appearance27
        Me.lblSimei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSimei2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSimei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSimei2.Location = New System.Drawing.Point(33, 86)
        Me.lblSimei2.Name = "lblSimei2"
        Me.lblSimei2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSimei2.Size = New System.Drawing.Size(389, 40)
        Me.lblSimei2.TabIndex = 841
        Me.lblSimei2.Text = "様(御中)"
        '
        'lblAddress2
        '
        Appearance75.BorderColor = System.Drawing.Color.Black
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblAddress2.Appearance = Appearance75
        Me.lblAddress2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblAddress2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddress2.Location = New System.Drawing.Point(33, 4)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddress2.Size = New System.Drawing.Size(389, 83)
        Me.lblAddress2.TabIndex = 799
        '
        'linNofusho4
        '
        Me.linNofusho4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho4.LineType = Framework.UI.JalnorexLine.LineTypes.PThree
        Me.linNofusho4.LineWidth = 2
        Me.linNofusho4.Location = New System.Drawing.Point(2, 2)
        Me.linNofusho4.Name = "linNofusho4"
        Me.linNofusho4.Size = New System.Drawing.Size(422, 165)
        Me.linNofusho4.TabIndex = 0
        Me.linNofusho4.TabStop = False
        '
        'lblInNofusho
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblInNofusho.Appearance = Appearance28
        Me.lblInNofusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInNofusho.Location = New System.Drawing.Point(16, 48)
        Me.lblInNofusho.Name = "lblInNofusho"
        Me.lblInNofusho.Size = New System.Drawing.Size(56, 24)
        Me.lblInNofusho.TabIndex = 0
        Me.lblInNofusho.Text = "納付書"
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(910, 580)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(82, 32)
        Me.btnAffirmation.TabIndex = 36
        Me.btnAffirmation.Text = "確認"
        Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKojoSenjusya
        '
        Me.gpbKojoSenjusya.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKojoSenjusya.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKojoSenjusya.Controls.Add(Me.lblKoteiGuide)
        Appearance29.ForeColor = System.Drawing.Color.Blue
        Me.gpbKojoSenjusya.HeaderAppearance = Appearance29
        Me.gpbKojoSenjusya.Location = New System.Drawing.Point(8, 560)
        Me.gpbKojoSenjusya.Name = "gpbKojoSenjusya"
        Me.gpbKojoSenjusya.Size = New System.Drawing.Size(887, 74)
        Me.gpbKojoSenjusya.TabIndex = 854
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(881, 69)
        Me.lblKoteiGuide.TabIndex = 127
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblZeimoku2
        '
        Appearance30.BorderColor = System.Drawing.Color.Black
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblZeimoku2.Appearance = Appearance30
        Me.lblZeimoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeimoku2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimoku2.Location = New System.Drawing.Point(82, 188)
        Me.lblZeimoku2.Name = "lblZeimoku2"
        Me.lblZeimoku2.Size = New System.Drawing.Size(250, 25)
        Me.lblZeimoku2.TabIndex = 857
        Me.lblZeimoku2.Text = "税"
        '
        'txtZeimoku
        '
        Me.txtZeimoku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtZeimoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeimoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimoku.HighlightText = True
        Me.txtZeimoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimoku.Location = New System.Drawing.Point(86, 190)
        Me.txtZeimoku.MaxLength = 24
        Me.txtZeimoku.Name = "txtZeimoku"
        Me.txtZeimoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeimoku.Size = New System.Drawing.Size(226, 21)
        Me.txtZeimoku.TabIndex = 3
        '
        'frmShzNofushoInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.txtZeimoku)
        Me.Controls.Add(Me.lblZeimoku2)
        Me.Controls.Add(Me.gpbKojoSenjusya)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.lblInNofusho)
        Me.Controls.Add(Me.pnlNofusho5)
        Me.Controls.Add(Me.pnlNofusho1)
        Me.Controls.Add(Me.pnlNofusho7)
        Me.Controls.Add(Me.pnlNofusho3)
        Me.Controls.Add(Me.pnlNofusho6)
        Me.Controls.Add(Me.pnlNofusho4)
        Me.Controls.Add(Me.JalnorexFunctionControl1)
        Me.Controls.Add(Me.JalnorexHeaderControl1)
        Me.Controls.Add(Me.JalnorexStatusBar1)
        Me.Controls.Add(Me.linZeimoku)
        Me.Name = "frmShzNofushoInput"
        Me.Text = "納付書"
        CType(Me.txtGokeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEntaizei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRisiZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofusho5.ResumeLayout(False)
        Me.pnlNokiKbn.ResumeLayout(False)
        Me.pnlNofusho4.ResumeLayout(False)
        Me.pnlKasanzei.ResumeLayout(False)
        CType(Me.txtJukasanzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasanzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHonzei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofusho1.ResumeLayout(False)
        CType(Me.txtNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimokuNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiriNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimusyoNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimusyoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofusho7.ResumeLayout(False)
        CType(Me.txtNofushoNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofusho3.ResumeLayout(False)
        Me.pnlNofusho6.ResumeLayout(False)
        CType(Me.txtFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSimei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKojoSenjusya, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKojoSenjusya.ResumeLayout(False)
        CType(Me.txtZeimoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
