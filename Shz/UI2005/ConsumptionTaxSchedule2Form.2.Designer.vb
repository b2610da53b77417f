Partial Class frmShz8PerFuhyo2
    Inherits frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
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
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtFhyo2Kingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.YenLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku182 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku181 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku192 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku191 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku212 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku211 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku201 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku202 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku173 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku172 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku171 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku163 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku162 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku161 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku152 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku151 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKobetsuTaiou = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl95under = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiWari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl5over = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku133 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku132 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku131 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo2Kingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2Kingaku20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblFhyo2Kingaku174 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku112 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku111 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku214 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblChosei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.ExemptionAmountLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSashihiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku122 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku121 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku183 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku193 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTani = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFhyo2Kingaku22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiUriageRate = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2Kingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2Kingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtFhyo2Kingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFhyo2Kingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblFhyo2Kingaku223 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblFhyo2Kingaku222 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku203 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku164 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku153 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku142 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku134 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku113 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku102 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku92 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku91 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFhyo2Kingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku221 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku213 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblFhyo2Kingaku141 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.ItemLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.pnlMain.SuspendLayout()
        CType(Me.txtFhyo2Kingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFhyo2Kingaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 24
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(392, 16)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "付表２　課税売上割合・控除対象仕入税額等の計算表"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.YenLabel1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku182)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku181)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku192)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku191)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku212)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku211)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku201)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku202)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku173)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku172)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku171)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku163)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku162)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku161)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku152)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku151)
        Me.pnlMain.Controls.Add(Me.lblKobetsuTaiou)
        Me.pnlMain.Controls.Add(Me.lbl95under)
        Me.pnlMain.Controls.Add(Me.lblKazeiWari)
        Me.pnlMain.Controls.Add(Me.lbl5over)
        Me.pnlMain.Controls.Add(Me.lblKazeiUriage)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku133)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku132)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku131)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku21)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku20)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku174)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku112)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku111)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku214)
        Me.pnlMain.Controls.Add(Me.lblChosei)
        Me.pnlMain.Controls.Add(Me.ExemptionAmountLabel)
        Me.pnlMain.Controls.Add(Me.lblSashihiki)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku41)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku71)
        Me.pnlMain.Controls.Add(Me.lblKazeiUriageRate1)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku122)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku121)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku183)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku193)
        Me.pnlMain.Controls.Add(Me.lblTani)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku22)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku19)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku18)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku15)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku14)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku11)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku10)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku6)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku3)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku2)
        Me.pnlMain.Controls.Add(Me.txtKazeiUriageRate)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku9)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku8)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku17)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku16)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku12)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku13)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku7)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku5)
        Me.pnlMain.Controls.Add(Me.txtFhyo2Kingaku4)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku223)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku222)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku203)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku164)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku153)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku142)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku134)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku113)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku102)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku92)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku82)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku101)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku91)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku81)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku72)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku62)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku52)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku42)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku32)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku22)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku61)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku31)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku21)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku221)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku213)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine47)
        Me.pnlMain.Controls.Add(Me.JalnorexLine44)
        Me.pnlMain.Controls.Add(Me.JalnorexLine45)
        Me.pnlMain.Controls.Add(Me.lblFhyo2Kingaku141)
        Me.pnlMain.Controls.Add(Me.JalnorexLine48)
        Me.pnlMain.Controls.Add(Me.JalnorexLine46)
        Me.pnlMain.Controls.Add(Me.JalnorexLine43)
        Me.pnlMain.Location = New System.Drawing.Point(16, 76)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(758, 432)
        Me.pnlMain.TabIndex = 0
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.LineWidth = 2
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, -1)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(2, 899)
        Me.JalnorexLine19.TabIndex = 859
        Me.JalnorexLine19.TabStop = False
        '
        'txtFhyo2Kingaku1
        '
        Me.txtFhyo2Kingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo2Kingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo2Kingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtFhyo2Kingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo2Kingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo2Kingaku1.Location = New System.Drawing.Point(568, 14)
        Me.txtFhyo2Kingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo2Kingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo2Kingaku1.Name = "txtFhyo2Kingaku1"
        Me.txtFhyo2Kingaku1.ReadOnly = True
        Me.txtFhyo2Kingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.HankakuKanaU, GrapeCity.Win.Input.KeyActions.HankakuKanaU, GrapeCity.Win.Input.KeyActions.HankakuKanaU, GrapeCity.Win.Input.KeyActions.HankakuKanaU, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFhyo2Kingaku1.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo2Kingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo2Kingaku1.TabIndex = 1
        Me.txtFhyo2Kingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo2Kingaku1.Value = Nothing
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(-1, 897)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(739, 2)
        Me.JalnorexLine41.TabIndex = 535
        Me.JalnorexLine41.TabStop = False
        '
        'YenLabel1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.YenLabel1.Appearance = Appearance1
        Me.YenLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel1.Location = New System.Drawing.Point(718, 0)
        Me.YenLabel1.Name = "YenLabel1"
        Me.YenLabel1.Size = New System.Drawing.Size(16, 15)
        Me.YenLabel1.TabIndex = 858
        Me.YenLabel1.Text = "円"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(736, -1)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(2, 899)
        Me.JalnorexLine40.TabIndex = 534
        Me.JalnorexLine40.TabStop = False
        '
        'lblFhyo2Kingaku182
        '
        Appearance2.TextHAlignAsString = "Center"
        Me.lblFhyo2Kingaku182.Appearance = Appearance2
        Me.lblFhyo2Kingaku182.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku182.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku182.JustifyFull = True
        Me.lblFhyo2Kingaku182.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku182.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku182.Location = New System.Drawing.Point(41, 722)
        Me.lblFhyo2Kingaku182.Name = "lblFhyo2Kingaku182"
        Me.lblFhyo2Kingaku182.Size = New System.Drawing.Size(488, 19)
        Me.lblFhyo2Kingaku182.TabIndex = 579
        Me.lblFhyo2Kingaku182.Text = "消費税額の調整（加算又は減算）額"
        '
        'lblFhyo2Kingaku181
        '
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblFhyo2Kingaku181.Appearance = Appearance3
        Me.lblFhyo2Kingaku181.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku181.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku181.JustifyFull = True
        Me.lblFhyo2Kingaku181.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku181.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku181.Location = New System.Drawing.Point(41, 703)
        Me.lblFhyo2Kingaku181.Name = "lblFhyo2Kingaku181"
        Me.lblFhyo2Kingaku181.Size = New System.Drawing.Size(488, 19)
        Me.lblFhyo2Kingaku181.TabIndex = 578
        Me.lblFhyo2Kingaku181.Text = "課税売上割合変動時の調整対象固定資産に係る"
        '
        'lblFhyo2Kingaku192
        '
        Appearance4.TextVAlignAsString = "Top"
        Me.lblFhyo2Kingaku192.Appearance = Appearance4
        Me.lblFhyo2Kingaku192.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku192.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku192.JustifyFull = True
        Me.lblFhyo2Kingaku192.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku192.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku192.Location = New System.Drawing.Point(41, 761)
        Me.lblFhyo2Kingaku192.Name = "lblFhyo2Kingaku192"
        Me.lblFhyo2Kingaku192.Size = New System.Drawing.Size(488, 19)
        Me.lblFhyo2Kingaku192.TabIndex = 575
        Me.lblFhyo2Kingaku192.Text = "に転用した場合の調整（加算又は減算）額"
        '
        'lblFhyo2Kingaku191
        '
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblFhyo2Kingaku191.Appearance = Appearance5
        Me.lblFhyo2Kingaku191.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku191.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku191.JustifyFull = True
        Me.lblFhyo2Kingaku191.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku191.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku191.Location = New System.Drawing.Point(41, 742)
        Me.lblFhyo2Kingaku191.Name = "lblFhyo2Kingaku191"
        Me.lblFhyo2Kingaku191.Size = New System.Drawing.Size(488, 19)
        Me.lblFhyo2Kingaku191.TabIndex = 574
        Me.lblFhyo2Kingaku191.Text = "調整対象固定資産を課税業務用（非課税業務用）"
        '
        'lblFhyo2Kingaku212
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku212.Appearance = Appearance6
        Me.lblFhyo2Kingaku212.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku212.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku212.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku212.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku212.Location = New System.Drawing.Point(41, 839)
        Me.lblFhyo2Kingaku212.Name = "lblFhyo2Kingaku212"
        Me.lblFhyo2Kingaku212.Size = New System.Drawing.Size(488, 19)
        Me.lblFhyo2Kingaku212.TabIndex = 573
        Me.lblFhyo2Kingaku212.Text = "〔（⑬、⑯又は⑰の金額）±⑱±⑲〕がマイナスの時"
        '
        'lblFhyo2Kingaku211
        '
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblFhyo2Kingaku211.Appearance = Appearance7
        Me.lblFhyo2Kingaku211.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku211.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku211.JustifyFull = True
        Me.lblFhyo2Kingaku211.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku211.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku211.Location = New System.Drawing.Point(41, 820)
        Me.lblFhyo2Kingaku211.Name = "lblFhyo2Kingaku211"
        Me.lblFhyo2Kingaku211.Size = New System.Drawing.Size(488, 19)
        Me.lblFhyo2Kingaku211.TabIndex = 571
        Me.lblFhyo2Kingaku211.Text = "控除過大調整税額"
        '
        'lblFhyo2Kingaku201
        '
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblFhyo2Kingaku201.Appearance = Appearance8
        Me.lblFhyo2Kingaku201.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku201.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku201.JustifyFull = True
        Me.lblFhyo2Kingaku201.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku201.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku201.Location = New System.Drawing.Point(41, 781)
        Me.lblFhyo2Kingaku201.Name = "lblFhyo2Kingaku201"
        Me.lblFhyo2Kingaku201.Size = New System.Drawing.Size(488, 19)
        Me.lblFhyo2Kingaku201.TabIndex = 103
        Me.lblFhyo2Kingaku201.Text = "控除対象仕入税額"
        '
        'lblFhyo2Kingaku202
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Top"
        Me.lblFhyo2Kingaku202.Appearance = Appearance9
        Me.lblFhyo2Kingaku202.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku202.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku202.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku202.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku202.Location = New System.Drawing.Point(41, 800)
        Me.lblFhyo2Kingaku202.Name = "lblFhyo2Kingaku202"
        Me.lblFhyo2Kingaku202.Size = New System.Drawing.Size(488, 19)
        Me.lblFhyo2Kingaku202.TabIndex = 569
        Me.lblFhyo2Kingaku202.Text = "〔（⑬、⑯又は⑰の金額）±⑱±⑲〕がプラスの時"
        '
        'lblFhyo2Kingaku173
        '
        Appearance10.TextHAlignAsString = "Right"
        Me.lblFhyo2Kingaku173.Appearance = Appearance10
        Me.lblFhyo2Kingaku173.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku173.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku173.Location = New System.Drawing.Point(344, 685)
        Me.lblFhyo2Kingaku173.Name = "lblFhyo2Kingaku173"
        Me.lblFhyo2Kingaku173.Size = New System.Drawing.Size(176, 15)
        Me.lblFhyo2Kingaku173.TabIndex = 616
        Me.lblFhyo2Kingaku173.Text = "（⑫Ｘ④／⑦）"
        '
        'lblFhyo2Kingaku172
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku172.Appearance = Appearance11
        Me.lblFhyo2Kingaku172.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku172.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku172.JustifyFull = True
        Me.lblFhyo2Kingaku172.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku172.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku172.Location = New System.Drawing.Point(81, 685)
        Me.lblFhyo2Kingaku172.Name = "lblFhyo2Kingaku172"
        Me.lblFhyo2Kingaku172.Size = New System.Drawing.Size(81, 16)
        Me.lblFhyo2Kingaku172.TabIndex = 622
        Me.lblFhyo2Kingaku172.Text = "の税額"
        '
        'lblFhyo2Kingaku171
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku171.Appearance = Appearance12
        Me.lblFhyo2Kingaku171.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku171.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku171.JustifyFull = True
        Me.lblFhyo2Kingaku171.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku171.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku171.Location = New System.Drawing.Point(81, 668)
        Me.lblFhyo2Kingaku171.Name = "lblFhyo2Kingaku171"
        Me.lblFhyo2Kingaku171.Size = New System.Drawing.Size(448, 16)
        Me.lblFhyo2Kingaku171.TabIndex = 615
        Me.lblFhyo2Kingaku171.Text = "一括比例配分方式により控除する課税仕入れ等"
        '
        'lblFhyo2Kingaku163
        '
        Appearance13.TextHAlignAsString = "Right"
        Me.lblFhyo2Kingaku163.Appearance = Appearance13
        Me.lblFhyo2Kingaku163.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku163.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku163.Location = New System.Drawing.Point(344, 644)
        Me.lblFhyo2Kingaku163.Name = "lblFhyo2Kingaku163"
        Me.lblFhyo2Kingaku163.Size = New System.Drawing.Size(176, 15)
        Me.lblFhyo2Kingaku163.TabIndex = 612
        Me.lblFhyo2Kingaku163.Text = "〔⑭＋（⑮Ｘ④／⑦）〕"
        '
        'lblFhyo2Kingaku162
        '
        Appearance14.TextHAlignAsString = "Center"
        Me.lblFhyo2Kingaku162.Appearance = Appearance14
        Me.lblFhyo2Kingaku162.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku162.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku162.JustifyFull = True
        Me.lblFhyo2Kingaku162.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku162.JustifyPaddingRight = 10
        Me.lblFhyo2Kingaku162.Location = New System.Drawing.Point(121, 644)
        Me.lblFhyo2Kingaku162.Name = "lblFhyo2Kingaku162"
        Me.lblFhyo2Kingaku162.Size = New System.Drawing.Size(81, 16)
        Me.lblFhyo2Kingaku162.TabIndex = 623
        Me.lblFhyo2Kingaku162.Text = "の税額"
        '
        'lblFhyo2Kingaku161
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFhyo2Kingaku161.Appearance = Appearance15
        Me.lblFhyo2Kingaku161.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo2Kingaku161.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo2Kingaku161.JustifyFull = True
        Me.lblFhyo2Kingaku161.JustifyPaddingLeft = 10
        Me.lblFhyo2Kingaku161.JustifyPaddingRight = 10
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
