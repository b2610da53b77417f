Option Strict Off

Partial Class frmShzFuhyo2
    Inherits frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlShin = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblShin95under = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinKazeiWari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinKobetsuKojo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinIkkatsuhaibun2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinKazeiHikazei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShin5over = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinKazeiUriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinKobetsuTaiou = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinIkkatsuhaibun3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinIkkatsuhaibun1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShinKobetsuKojo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShinKobetsuKojo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinKazeiUriageNomi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShin12Kingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinKazeiWari95under = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShinKazeiUri5under = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShinKazeiHikazei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKojokadaityoseizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKojoTaishoSiiregakuzei = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblNo17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSyohizeigakuTyoseigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNozeigimuMenjo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexTransparentLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblTyosei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojogaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSasihiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiJototaika = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageWariai2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSisanJotoTaika = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageWariai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiSiirezeigakuGokei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSyohizeigakuTyoseigaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageWariaiHendo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTenyoTyoseigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojokadaityoseizeigaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojokadaityoseizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKojoTaishoSiiregakuzei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTani = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKasidaoreKaishuShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtTenyoTyoseigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShohizeigakuTyoseigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiHikazeiKyotsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageNomi = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSyohizeigakuTyoseigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeikamotsuSyohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtHikazeiUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtHikazeiYushutsukin = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtMenzeiUriagegaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageWariai = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiSyohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiSiharaiTaika = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKobetsuKojoKazeiSiirezeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiSiirezeigakuGokei = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriageWariai95over = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSisanJotoTaika = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiJotoTaika2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiJototaika = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiUriagegaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexTransparentLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblNo22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKojoTaishoSiiregakuzei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeikamotsuSyohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiSyohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiSiharaiTaika = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHikazeiUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiJotoTaika2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHikazeiYushutsukin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMenzeiUriagegaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriagegaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKasidaoreKaishuShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTyoseiKoteiSisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlKyu = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKobetsuKojoKazeiSiirezeigaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKobetsuKojoKazeiSiirezeigaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lbl95under = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageWariai3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKobetsuTaiou = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIkkatsuhaibunKojoKazeiSiirezeigaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiHikazeiKyotsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageNomi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageWariai95over = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexPanel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New System.Windows.Forms.Label()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlHeader.SuspendLayout()
        Me.pnlShin.SuspendLayout()
        CType(Me.txtKojokadaityoseizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoSiiregakuzei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasidaoreKaishuShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTenyoTyoseigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeigakuTyoseigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiHikazeiKyotsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageNomi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyohizeigakuTyoseigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeikamotsuSyohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikazeiUriagedaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHikazeiYushutsukin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMenzeiUriagegaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiSyohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiSiharaiTaika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKobetsuKojoKazeiSiirezeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiSiirezeigakuGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageWariai95over, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisanJotoTaika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiJotoTaika2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiJototaika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriagegaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKyu.SuspendLayout()
        Me.JalnorexPanel2.SuspendLayout()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 17
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(392, 16)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "付表２　課税売上割合・控除対象仕入税額等の計算表"
        '
        'pnlHeader
        '
        Me.pnlHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHeader.AutoScroll = True
        Me.pnlHeader.Controls.Add(Me.pnlShin)
        Me.pnlHeader.Controls.Add(Me.txtKojokadaityoseizeigaku)
        Me.pnlHeader.Controls.Add(Me.txtKojoTaishoSiiregakuzei)
        Me.pnlHeader.Controls.Add(Me.lblNo17)
        Me.pnlHeader.Controls.Add(Me.lblSyohizeigakuTyoseigaku)
        Me.pnlHeader.Controls.Add(Me.lblNozeigimuMenjo)
        Me.pnlHeader.Controls.Add(Me.JalnorexTransparentLabel1)
        Me.pnlHeader.Controls.Add(Me.lblTyosei)
        Me.pnlHeader.Controls.Add(Me.lblKojogaku)
        Me.pnlHeader.Controls.Add(Me.lblSasihiki)
        Me.pnlHeader.Controls.Add(Me.lblKazeiJototaika)
        Me.pnlHeader.Controls.Add(Me.lblKazeiUriageWariai2)
        Me.pnlHeader.Controls.Add(Me.lblSisanJotoTaika)
        Me.pnlHeader.Controls.Add(Me.lblKazeiUriageWariai1)
        Me.pnlHeader.Controls.Add(Me.lblNo12)
        Me.pnlHeader.Controls.Add(Me.lblKazeiSiirezeigakuGokei)
        Me.pnlHeader.Controls.Add(Me.lblNo18)
        Me.pnlHeader.Controls.Add(Me.lblSyohizeigakuTyoseigaku2)
        Me.pnlHeader.Controls.Add(Me.lblKazeiUriageWariaiHendo)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine37)
        Me.pnlHeader.Controls.Add(Me.lblNo19)
        Me.pnlHeader.Controls.Add(Me.lblTenyoTyoseigaku)
        Me.pnlHeader.Controls.Add(Me.lblKojokadaityoseizeigaku2)
        Me.pnlHeader.Controls.Add(Me.lblKojokadaityoseizeigaku)
        Me.pnlHeader.Controls.Add(Me.lblKojoTaishoSiiregakuzei2)
        Me.pnlHeader.Controls.Add(Me.lblTani)
        Me.pnlHeader.Controls.Add(Me.txtKasidaoreKaishuShohizeigaku)
        Me.pnlHeader.Controls.Add(Me.txtTenyoTyoseigaku)
        Me.pnlHeader.Controls.Add(Me.txtShohizeigakuTyoseigaku)
        Me.pnlHeader.Controls.Add(Me.txtKazeiHikazeiKyotsu)
        Me.pnlHeader.Controls.Add(Me.txtKazeiUriageNomi)
        Me.pnlHeader.Controls.Add(Me.txtSyohizeigakuTyoseigaku)
        Me.pnlHeader.Controls.Add(Me.txtKazeikamotsuSyohizeigaku)
        Me.pnlHeader.Controls.Add(Me.txtHikazeiUriagedaka)
        Me.pnlHeader.Controls.Add(Me.txtHikazeiYushutsukin)
        Me.pnlHeader.Controls.Add(Me.txtMenzeiUriagegaku)
        Me.pnlHeader.Controls.Add(Me.txtKazeiUriageWariai)
        Me.pnlHeader.Controls.Add(Me.txtKazeiSyohizeigaku)
        Me.pnlHeader.Controls.Add(Me.txtKazeiSiharaiTaika)
        Me.pnlHeader.Controls.Add(Me.txtIkkatsuhaibunKojoKazeiSiirezeigaku)
        Me.pnlHeader.Controls.Add(Me.txtKobetsuKojoKazeiSiirezeigaku)
        Me.pnlHeader.Controls.Add(Me.txtKazeiSiirezeigakuGokei)
        Me.pnlHeader.Controls.Add(Me.txtKazeiUriageWariai95over)
        Me.pnlHeader.Controls.Add(Me.txtSisanJotoTaika)
        Me.pnlHeader.Controls.Add(Me.txtKazeiJotoTaika2)
        Me.pnlHeader.Controls.Add(Me.txtKazeiJototaika)
        Me.pnlHeader.Controls.Add(Me.txtKazeiUriagegaku)
        Me.pnlHeader.Controls.Add(Me.JalnorexTransparentLabel2)
        Me.pnlHeader.Controls.Add(Me.lblNo22)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine31)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine30)
        Me.pnlHeader.Controls.Add(Me.lblNo20)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine29)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine28)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine27)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine26)
        Me.pnlHeader.Controls.Add(Me.lblKojoTaishoSiiregakuzei)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine25)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine23)
        Me.pnlHeader.Controls.Add(Me.lblNo16)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine22)
        Me.pnlHeader.Controls.Add(Me.lblNo15)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine21)
        Me.pnlHeader.Controls.Add(Me.lblNo14)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine20)
        Me.pnlHeader.Controls.Add(Me.lblNo13)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine18)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine17)
        Me.pnlHeader.Controls.Add(Me.lblNo11)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine16)
        Me.pnlHeader.Controls.Add(Me.lblNo10)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine15)
        Me.pnlHeader.Controls.Add(Me.lblNo9)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine14)
        Me.pnlHeader.Controls.Add(Me.lblNo8)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine13)
        Me.pnlHeader.Controls.Add(Me.lblKazeikamotsuSyohizeigaku)
        Me.pnlHeader.Controls.Add(Me.lblKazeiSyohizeigaku)
        Me.pnlHeader.Controls.Add(Me.lblKazeiSiharaiTaika)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine11)
        Me.pnlHeader.Controls.Add(Me.lblNo7)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine10)
        Me.pnlHeader.Controls.Add(Me.lblNo6)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine9)
        Me.pnlHeader.Controls.Add(Me.lblNo5)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine8)
        Me.pnlHeader.Controls.Add(Me.lblNo4)
        Me.pnlHeader.Controls.Add(Me.lblNo3)
        Me.pnlHeader.Controls.Add(Me.lblNo2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine7)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine5)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine4)
        Me.pnlHeader.Controls.Add(Me.lblHikazeiUriagedaka)
        Me.pnlHeader.Controls.Add(Me.lblKazeiJotoTaika2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine3)
        Me.pnlHeader.Controls.Add(Me.lblHikazeiYushutsukin)
        Me.pnlHeader.Controls.Add(Me.lblMenzeiUriagegaku)
        Me.pnlHeader.Controls.Add(Me.lblKazeiUriagegaku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlHeader.Controls.Add(Me.lblNo1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine6)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine1)
        Me.pnlHeader.Controls.Add(Me.lblKasidaoreKaishuShohizeigaku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine34)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine35)
        Me.pnlHeader.Controls.Add(Me.lblTyoseiKoteiSisan)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine36)
        Me.pnlHeader.Controls.Add(Me.lblNo21)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine38)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine12)
        Me.pnlHeader.Controls.Add(Me.pnlKyu)
        Me.pnlHeader.Location = New System.Drawing.Point(16, 80)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(758, 432)
        Me.pnlHeader.TabIndex = 14
        '
        'pnlShin
        '
        Me.pnlShin.Controls.Add(Me.lblShin95under)
        Me.pnlShin.Controls.Add(Me.lblShinKazeiWari)
        Me.pnlShin.Controls.Add(Me.lblShinKobetsuKojo2)
        Me.pnlShin.Controls.Add(Me.lblShinIkkatsuhaibun2)
        Me.pnlShin.Controls.Add(Me.lblShinKazeiHikazei1)
        Me.pnlShin.Controls.Add(Me.lblShin5over)
        Me.pnlShin.Controls.Add(Me.lblShinKazeiUriage)
        Me.pnlShin.Controls.Add(Me.lblShinKobetsuTaiou)
        Me.pnlShin.Controls.Add(Me.lblShinIkkatsuhaibun3)
        Me.pnlShin.Controls.Add(Me.lblShinIkkatsuhaibun1)
        Me.pnlShin.Controls.Add(Me.JalnorexLine43)
        Me.pnlShin.Controls.Add(Me.lblShinKobetsuKojo3)
        Me.pnlShin.Controls.Add(Me.JalnorexLine44)
        Me.pnlShin.Controls.Add(Me.JalnorexLine45)
        Me.pnlShin.Controls.Add(Me.lblShinKobetsuKojo1)
        Me.pnlShin.Controls.Add(Me.lblShinKazeiUriageNomi)
        Me.pnlShin.Controls.Add(Me.JalnorexLine46)
        Me.pnlShin.Controls.Add(Me.lblShin12Kingaku)
        Me.pnlShin.Controls.Add(Me.lblShinKazeiWari95under)
        Me.pnlShin.Controls.Add(Me.lblShinKazeiUri5under)
        Me.pnlShin.Controls.Add(Me.JalnorexLine47)
        Me.pnlShin.Controls.Add(Me.lblShinKazeiHikazei2)
        Me.pnlShin.Controls.Add(Me.JalnorexLine48)
        Me.pnlShin.Location = New System.Drawing.Point(0, 507)
        Me.pnlShin.Name = "pnlShin"
        Me.pnlShin.Size = New System.Drawing.Size(530, 196)
        Me.pnlShin.TabIndex = 536
        '
        'lblShin95under
        '
        Me.lblShin95under.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShin95under.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShin95under.Location = New System.Drawing.Point(58, 81)
        Me.lblShin95under.Name = "lblShin95under"
        Me.lblShin95under.Size = New System.Drawing.Size(21, 110)
        Me.lblShin95under.TabIndex = 625
        Me.lblShin95under.Text = "95％未満の場合"
        '
        'lblShinKazeiWari
        '
        Me.lblShinKazeiWari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKazeiWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKazeiWari.Location = New System.Drawing.Point(40, 48)
        Me.lblShinKazeiWari.Name = "lblShinKazeiWari"
        Me.lblShinKazeiWari.Size = New System.Drawing.Size(19, 108)
        Me.lblShinKazeiWari.TabIndex = 624
        Me.lblShinKazeiWari.Text = "課税売上割合が"
        '
        'lblShinKobetsuKojo2
        '
        Appearance3.TextHAlignAsString = "Center"
        Me.lblShinKobetsuKojo2.Appearance = Appearance3
        Me.lblShinKobetsuKojo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKobetsuKojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKobetsuKojo2.JustifyFull = True
        Me.lblShinKobetsuKojo2.JustifyPaddingLeft = 10
        Me.lblShinKobetsuKojo2.JustifyPaddingRight = 10
        Me.lblShinKobetsuKojo2.Location = New System.Drawing.Point(121, 137)
        Me.lblShinKobetsuKojo2.Name = "lblShinKobetsuKojo2"
        Me.lblShinKobetsuKojo2.Size = New System.Drawing.Size(81, 16)
        Me.lblShinKobetsuKojo2.TabIndex = 623
        Me.lblShinKobetsuKojo2.Text = "の税額"
        '
        'lblShinIkkatsuhaibun2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShinIkkatsuhaibun2.Appearance = Appearance4
        Me.lblShinIkkatsuhaibun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinIkkatsuhaibun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinIkkatsuhaibun2.JustifyFull = True
        Me.lblShinIkkatsuhaibun2.JustifyPaddingLeft = 10
        Me.lblShinIkkatsuhaibun2.JustifyPaddingRight = 10
        Me.lblShinIkkatsuhaibun2.Location = New System.Drawing.Point(81, 178)
        Me.lblShinIkkatsuhaibun2.Name = "lblShinIkkatsuhaibun2"
        Me.lblShinIkkatsuhaibun2.Size = New System.Drawing.Size(81, 16)
        Me.lblShinIkkatsuhaibun2.TabIndex = 622
        Me.lblShinIkkatsuhaibun2.Text = "の税額"
        '
        'lblShinKazeiHikazei1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShinKazeiHikazei1.Appearance = Appearance5
        Me.lblShinKazeiHikazei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKazeiHikazei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKazeiHikazei1.JustifyFull = True
        Me.lblShinKazeiHikazei1.JustifyPaddingLeft = 10
        Me.lblShinKazeiHikazei1.JustifyPaddingRight = 10
        Me.lblShinKazeiHikazei1.Location = New System.Drawing.Point(121, 83)
        Me.lblShinKazeiHikazei1.Name = "lblShinKazeiHikazei1"
        Me.lblShinKazeiHikazei1.Size = New System.Drawing.Size(408, 16)
        Me.lblShinKazeiHikazei1.TabIndex = 620
        Me.lblShinKazeiHikazei1.Text = "⑫のうち、課税売上げと非課税売上げに"
        '
        'lblShin5over
        '
        Appearance6.TextHAlignAsString = "Center"
        Me.lblShin5over.Appearance = Appearance6
        Me.lblShin5over.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShin5over.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShin5over.Location = New System.Drawing.Point(20, 81)
        Me.lblShin5over.Name = "lblShin5over"
        Me.lblShin5over.Size = New System.Drawing.Size(21, 110)
        Me.lblShin5over.TabIndex = 619
        Me.lblShin5over.Text = "5億円超又は"
        '
        'lblShinKazeiUriage
        '
        Me.lblShinKazeiUriage.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKazeiUriage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKazeiUriage.Location = New System.Drawing.Point(2, 48)
        Me.lblShinKazeiUriage.Name = "lblShinKazeiUriage"
        Me.lblShinKazeiUriage.Size = New System.Drawing.Size(19, 108)
        Me.lblShinKazeiUriage.TabIndex = 618
        Me.lblShinKazeiUriage.Text = "課税売上高が"
        '
        'lblShinKobetsuTaiou
        '
        Me.lblShinKobetsuTaiou.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKobetsuTaiou.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKobetsuTaiou.Location = New System.Drawing.Point(91, 53)
        Me.lblShinKobetsuTaiou.Name = "lblShinKobetsuTaiou"
        Me.lblShinKobetsuTaiou.Size = New System.Drawing.Size(19, 91)
        Me.lblShinKobetsuTaiou.TabIndex = 617
        Me.lblShinKobetsuTaiou.Text = "個別対応方式"
        '
        'lblShinIkkatsuhaibun3
        '
        Appearance7.TextHAlignAsString = "Right"
        Me.lblShinIkkatsuhaibun3.Appearance = Appearance7
        Me.lblShinIkkatsuhaibun3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinIkkatsuhaibun3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinIkkatsuhaibun3.Location = New System.Drawing.Point(360, 179)
        Me.lblShinIkkatsuhaibun3.Name = "lblShinIkkatsuhaibun3"
        Me.lblShinIkkatsuhaibun3.Size = New System.Drawing.Size(160, 15)
        Me.lblShinIkkatsuhaibun3.TabIndex = 616
        Me.lblShinIkkatsuhaibun3.Text = "（⑫Ｘ④／⑦）"
        '
        'lblShinIkkatsuhaibun1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShinIkkatsuhaibun1.Appearance = Appearance8
        Me.lblShinIkkatsuhaibun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinIkkatsuhaibun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinIkkatsuhaibun1.JustifyFull = True
        Me.lblShinIkkatsuhaibun1.JustifyPaddingLeft = 10
        Me.lblShinIkkatsuhaibun1.JustifyPaddingRight = 10
        Me.lblShinIkkatsuhaibun1.Location = New System.Drawing.Point(81, 161)
        Me.lblShinIkkatsuhaibun1.Name = "lblShinIkkatsuhaibun1"
        Me.lblShinIkkatsuhaibun1.Size = New System.Drawing.Size(448, 16)
        Me.lblShinIkkatsuhaibun1.TabIndex = 615
        Me.lblShinIkkatsuhaibun1.Text = "一括比例配分方式により控除する課税仕入れ等"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeftRight
        Me.JalnorexLine43.Location = New System.Drawing.Point(80, 156)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(450, 40)
        Me.JalnorexLine43.TabIndex = 614
        Me.JalnorexLine43.TabStop = False
        '
        'lblShinKobetsuKojo3
        '
        Appearance9.TextHAlignAsString = "Right"
        Me.lblShinKobetsuKojo3.Appearance = Appearance9
        Me.lblShinKobetsuKojo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKobetsuKojo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKobetsuKojo3.Location = New System.Drawing.Point(344, 137)
        Me.lblShinKobetsuKojo3.Name = "lblShinKobetsuKojo3"
        Me.lblShinKobetsuKojo3.Size = New System.Drawing.Size(176, 15)
        Me.lblShinKobetsuKojo3.TabIndex = 612
        Me.lblShinKobetsuKojo3.Text = "〔⑭＋（⑮Ｘ④／⑦）〕"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeftRight
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 39)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(81, 157)
        Me.JalnorexLine44.TabIndex = 611
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeftRight
        Me.JalnorexLine45.Location = New System.Drawing.Point(80, 39)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine45.TabIndex = 610
        Me.JalnorexLine45.TabStop = False
        '
        'lblShinKobetsuKojo1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShinKobetsuKojo1.Appearance = Appearance10
        Me.lblShinKobetsuKojo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKobetsuKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKobetsuKojo1.JustifyFull = True
        Me.lblShinKobetsuKojo1.JustifyPaddingLeft = 10
        Me.lblShinKobetsuKojo1.JustifyPaddingRight = 10
        Me.lblShinKobetsuKojo1.Location = New System.Drawing.Point(121, 121)
        Me.lblShinKobetsuKojo1.Name = "lblShinKobetsuKojo1"
        Me.lblShinKobetsuKojo1.Size = New System.Drawing.Size(408, 16)
        Me.lblShinKobetsuKojo1.TabIndex = 609
        Me.lblShinKobetsuKojo1.Text = "個別対応方式により控除する課税仕入れ等"
        '
        'lblShinKazeiUriageNomi
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblShinKazeiUriageNomi.Appearance = Appearance11
        Me.lblShinKazeiUriageNomi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKazeiUriageNomi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinKazeiUriageNomi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKazeiUriageNomi.JustifyFull = True
        Me.lblShinKazeiUriageNomi.JustifyPaddingLeft = 10
        Me.lblShinKazeiUriageNomi.JustifyPaddingRight = 10
        Me.lblShinKazeiUriageNomi.Location = New System.Drawing.Point(120, 39)
        Me.lblShinKazeiUriageNomi.Name = "lblShinKazeiUriageNomi"
        Me.lblShinKazeiUriageNomi.Size = New System.Drawing.Size(410, 40)
        Me.lblShinKazeiUriageNomi.TabIndex = 608
        Me.lblShinKazeiUriageNomi.Text = "⑫のうち、課税売上げにのみ要するもの"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeftRight
        Me.JalnorexLine46.Location = New System.Drawing.Point(120, 117)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(410, 40)
        Me.JalnorexLine46.TabIndex = 613
        Me.JalnorexLine46.TabStop = False
        '
        'lblShin12Kingaku
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblShin12Kingaku.Appearance = Appearance18
        Me.lblShin12Kingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShin12Kingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShin12Kingaku.JustifyFull = True
        Me.lblShin12Kingaku.JustifyPaddingLeft = 8
        Me.lblShin12Kingaku.JustifyPaddingRight = 8
        Me.lblShin12Kingaku.Location = New System.Drawing.Point(368, 21)
        Me.lblShin12Kingaku.Name = "lblShin12Kingaku"
        Me.lblShin12Kingaku.Size = New System.Drawing.Size(160, 16)
        Me.lblShin12Kingaku.TabIndex = 607
        Me.lblShin12Kingaku.Text = "（⑫の金額）"
        '
        'lblShinKazeiWari95under
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblShinKazeiWari95under.Appearance = Appearance19
        Me.lblShinKazeiWari95under.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKazeiWari95under.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKazeiWari95under.JustifyFull = True
        Me.lblShinKazeiWari95under.JustifyPaddingLeft = 8
        Me.lblShinKazeiWari95under.JustifyPaddingRight = 10
        Me.lblShinKazeiWari95under.Location = New System.Drawing.Point(2, 21)
        Me.lblShinKazeiWari95under.Name = "lblShinKazeiWari95under"
        Me.lblShinKazeiWari95under.Size = New System.Drawing.Size(348, 16)
        Me.lblShinKazeiWari95under.TabIndex = 606
        Me.lblShinKazeiWari95under.Text = "課税売上割合が95％以上の場合"
        '
        'lblShinKazeiUri5under
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblShinKazeiUri5under.Appearance = Appearance20
        Me.lblShinKazeiUri5under.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinKazeiUri5under.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKazeiUri5under.JustifyFull = True
        Me.lblShinKazeiUri5under.JustifyPaddingLeft = 8
        Me.lblShinKazeiUri5under.JustifyPaddingRight = 10
        Me.lblShinKazeiUri5under.Location = New System.Drawing.Point(2, 5)
        Me.lblShinKazeiUri5under.Name = "lblShinKazeiUri5under"
        Me.lblShinKazeiUri5under.Size = New System.Drawing.Size(348, 16)
        Me.lblShinKazeiUri5under.TabIndex = 605
        Me.lblShinKazeiUri5under.Text = "課税売上高が5億円以下、かつ、"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BoxLeftRight
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 0)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub

End Class
