Partial Class frmShzKanpuMeisaiKojin
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlTop = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblCaution2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblCaution4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblCaution3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblCaution1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboShiireZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor()
        Me.lblShiireZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboTanaShisanZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor()
        Me.lblTanaShisanZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboKoteiShisanZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor()
        Me.lblKoteiShisanZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKanpuShisanMeisai2 = New Jalnorex.Ixvorio.Shz.UI2005.uclShzKanpuShisanMeisai()
        Me.uclKanpuShisanMeisai1 = New Jalnorex.Ixvorio.Shz.UI2005.uclShzKanpuShisanMeisai()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKessangaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTokushuJijo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKoteiShisanTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTanaoroshiTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblICalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblRoCalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblCalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RoTransparentLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.ITransparentLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.txtShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblShotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTokushuJijo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtKazeiShiiredaka12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireIgai11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKessangaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireIgai10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKessangaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireIgai9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKessangaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireIgai8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKessangaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireIgai7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKessangaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireIgai6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKessangaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireIgai4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKessangaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireIgai3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKessangaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiiredaka2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShiireIgai5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKessangaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireIgai2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKessangaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiireIgai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKazeiShiiredaka1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKessangaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeisiiredaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblRoran = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblIran = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblSiireKojogaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSiireKojogaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeisiiredakaGokei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeisiiredakaGokei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.ItemNumberLabel11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.SubtotalSLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.SubtotalSLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShutokugaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKoteisisan3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHitsuyoKeihi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSiireKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.SubtotalFLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.SubtotalFLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShutokugaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKoteisisan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHitsuyoKeihi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiSirefakaKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.SubtotalJLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.SubtotalJLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShutokugaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKoteisisan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSeihinGenka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSiireKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHitsuyoKeihi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiShiireTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTani = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.pnlTop.SuspendLayout()
        CType(Me.cboShiireZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTanaShisanZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKoteiShisanZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(758, 541)
        Me.btnAffirmation.TabIndex = 43
        '
        'pnlTop
        '
        Me.pnlTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlTop.AutoScroll = True
        Me.pnlTop.Controls.Add(Me.lblCaution2)
        Me.pnlTop.Controls.Add(Me.lblCaution4)
        Me.pnlTop.Controls.Add(Me.lblCaution3)
        Me.pnlTop.Controls.Add(Me.lblCaution1)
        Me.pnlTop.Controls.Add(Me.cboShiireZei)
        Me.pnlTop.Controls.Add(Me.lblShiireZei)
        Me.pnlTop.Controls.Add(Me.cboTanaShisanZei)
        Me.pnlTop.Controls.Add(Me.lblTanaShisanZei)
        Me.pnlTop.Controls.Add(Me.cboKoteiShisanZei)
        Me.pnlTop.Controls.Add(Me.lblKoteiShisanZei)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel6)
        Me.pnlTop.Controls.Add(Me.lblFudosanShotoku)
        Me.pnlTop.Controls.Add(Me.lblJigyoShotoku)
        Me.pnlTop.Controls.Add(Me.uclKanpuShisanMeisai2)
        Me.pnlTop.Controls.Add(Me.uclKanpuShisanMeisai1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine48)
        Me.pnlTop.Controls.Add(Me.JalnorexLine50)
        Me.pnlTop.Controls.Add(Me.JalnorexLine33)
        Me.pnlTop.Controls.Add(Me.lblKessangaku)
        Me.pnlTop.Controls.Add(Me.lblTokushuJijo)
        Me.pnlTop.Controls.Add(Me.lblKoteiShisanTitle)
        Me.pnlTop.Controls.Add(Me.lblTanaoroshiTitle)
        Me.pnlTop.Controls.Add(Me.JalnorexLine21)
        Me.pnlTop.Controls.Add(Me.lblICalc)
        Me.pnlTop.Controls.Add(Me.lblRoCalc)
        Me.pnlTop.Controls.Add(Me.lblCalc)
        Me.pnlTop.Controls.Add(Me.RoTransparentLabel)
        Me.pnlTop.Controls.Add(Me.ITransparentLabel)
        Me.pnlTop.Controls.Add(Me.txtShotoku)
        Me.pnlTop.Controls.Add(Me.lblShotoku)
        Me.pnlTop.Controls.Add(Me.JalnorexLine1)
        Me.pnlTop.Controls.Add(Me.txtTokushuJijo)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka12)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka11)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai11)
        Me.pnlTop.Controls.Add(Me.txtKessangaku11)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka13)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka10)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai10)
        Me.pnlTop.Controls.Add(Me.txtKessangaku10)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka9)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai9)
        Me.pnlTop.Controls.Add(Me.txtKessangaku9)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka8)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai8)
        Me.pnlTop.Controls.Add(Me.txtKessangaku8)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka7)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai7)
        Me.pnlTop.Controls.Add(Me.txtKessangaku7)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka6)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai6)
        Me.pnlTop.Controls.Add(Me.txtKessangaku6)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka5)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka4)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai4)
        Me.pnlTop.Controls.Add(Me.txtKessangaku4)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka3)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai3)
        Me.pnlTop.Controls.Add(Me.txtKessangaku3)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka2)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai5)
        Me.pnlTop.Controls.Add(Me.txtKessangaku5)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai2)
        Me.pnlTop.Controls.Add(Me.txtKessangaku2)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai1)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka1)
        Me.pnlTop.Controls.Add(Me.txtKessangaku1)
        Me.pnlTop.Controls.Add(Me.lblKazeisiiredaka)
        Me.pnlTop.Controls.Add(Me.lblRoran)
        Me.pnlTop.Controls.Add(Me.lblIran)
        Me.pnlTop.Controls.Add(Me.JalnorexLine51)
        Me.pnlTop.Controls.Add(Me.lblSiireKojogaku2)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel13)
        Me.pnlTop.Controls.Add(Me.lblSiireKojogaku1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine49)
        Me.pnlTop.Controls.Add(Me.lblKazeisiiredakaGokei2)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel12)
        Me.pnlTop.Controls.Add(Me.lblKazeisiiredakaGokei1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine45)
        Me.pnlTop.Controls.Add(Me.JalnorexLine46)
        Me.pnlTop.Controls.Add(Me.JalnorexLine47)
        Me.pnlTop.Controls.Add(Me.JalnorexLine42)
        Me.pnlTop.Controls.Add(Me.JalnorexLine43)
        Me.pnlTop.Controls.Add(Me.JalnorexLine44)
        Me.pnlTop.Controls.Add(Me.JalnorexLine39)
        Me.pnlTop.Controls.Add(Me.JalnorexLine40)
        Me.pnlTop.Controls.Add(Me.JalnorexLine41)
        Me.pnlTop.Controls.Add(Me.JalnorexLine36)
        Me.pnlTop.Controls.Add(Me.JalnorexLine37)
        Me.pnlTop.Controls.Add(Me.JalnorexLine38)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel11)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel10)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel9)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel8)
        Me.pnlTop.Controls.Add(Me.SubtotalSLabel2)
        Me.pnlTop.Controls.Add(Me.SubtotalSLabel1)
        Me.pnlTop.Controls.Add(Me.lblShutokugaku3)
        Me.pnlTop.Controls.Add(Me.lblKoteisisan3)
        Me.pnlTop.Controls.Add(Me.JalnorexLine35)
        Me.pnlTop.Controls.Add(Me.JalnorexLine34)
        Me.pnlTop.Controls.Add(Me.lblHitsuyoKeihi3)
        Me.pnlTop.Controls.Add(Me.lblSiireKingaku2)
        Me.pnlTop.Controls.Add(Me.JalnorexLine32)
        Me.pnlTop.Controls.Add(Me.JalnorexLine31)
        Me.pnlTop.Controls.Add(Me.JalnorexLine30)
        Me.pnlTop.Controls.Add(Me.JalnorexLine29)
        Me.pnlTop.Controls.Add(Me.JalnorexLine28)
        Me.pnlTop.Controls.Add(Me.JalnorexLine27)
        Me.pnlTop.Controls.Add(Me.JalnorexLine26)
        Me.pnlTop.Controls.Add(Me.JalnorexLine25)
        Me.pnlTop.Controls.Add(Me.JalnorexLine24)
        Me.pnlTop.Controls.Add(Me.SubtotalFLabel2)
        Me.pnlTop.Controls.Add(Me.SubtotalFLabel1)
        Me.pnlTop.Controls.Add(Me.lblShutokugaku2)
        Me.pnlTop.Controls.Add(Me.lblKoteisisan2)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel7)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel5)
        Me.pnlTop.Controls.Add(Me.JalnorexLine23)
        Me.pnlTop.Controls.Add(Me.JalnorexLine22)
        Me.pnlTop.Controls.Add(Me.lblHitsuyoKeihi2)
        Me.pnlTop.Controls.Add(Me.JalnorexLine20)
        Me.pnlTop.Controls.Add(Me.JalnorexLine19)
        Me.pnlTop.Controls.Add(Me.JalnorexLine18)
        Me.pnlTop.Controls.Add(Me.JalnorexLine17)
        Me.pnlTop.Controls.Add(Me.JalnorexLine16)
        Me.pnlTop.Controls.Add(Me.JalnorexLine15)
        Me.pnlTop.Controls.Add(Me.JalnorexLine14)
        Me.pnlTop.Controls.Add(Me.JalnorexLine13)
        Me.pnlTop.Controls.Add(Me.JalnorexLine12)
        Me.pnlTop.Controls.Add(Me.JalnorexLine11)
        Me.pnlTop.Controls.Add(Me.JalnorexLine10)
        Me.pnlTop.Controls.Add(Me.JalnorexLine9)
        Me.pnlTop.Controls.Add(Me.lblKazeiSirefakaKeisan)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel4)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel3)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel2)
        Me.pnlTop.Controls.Add(Me.ItemNumberLabel1)
        Me.pnlTop.Controls.Add(Me.SubtotalJLabel2)
        Me.pnlTop.Controls.Add(Me.SubtotalJLabel1)
        Me.pnlTop.Controls.Add(Me.lblShutokugaku1)
        Me.pnlTop.Controls.Add(Me.lblKoteisisan1)
        Me.pnlTop.Controls.Add(Me.lblSeihinGenka)
        Me.pnlTop.Controls.Add(Me.lblSiireKingaku1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine5)
        Me.pnlTop.Controls.Add(Me.JalnorexLine4)
        Me.pnlTop.Controls.Add(Me.lblHitsuyoKeihi1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine3)
        Me.pnlTop.Controls.Add(Me.JalnorexLine81)
        Me.pnlTop.Controls.Add(Me.lblKamoku)
        Me.pnlTop.Controls.Add(Me.JalnorexLine84)
        Me.pnlTop.Controls.Add(Me.lblKazeiShiireTitle)
        Me.pnlTop.Location = New System.Drawing.Point(9, 32)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(855, 464)
        Me.pnlTop.TabIndex = 1
        '
        'lblCaution2
        '
        Me.lblCaution2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution2.Location = New System.Drawing.Point(30, 946)
        Me.lblCaution2.Name = "lblCaution2"
        Me.lblCaution2.Size = New System.Drawing.Size(800, 16)
        Me.lblCaution2.TabIndex = 1577
        Me.lblCaution2.Text = "取得年月日等欄の「継続」にチェックを付けてください。"
        '
        'lblCaution4
        '
        Me.lblCaution4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution4.Location = New System.Drawing.Point(30, 980)
        Me.lblCaution4.Name = "lblCaution4"
        Me.lblCaution4.Size = New System.Drawing.Size(800, 16)
        Me.lblCaution4.TabIndex = 1578
        Me.lblCaution4.Text = "しても差し支えありません。"
        '
        'lblCaution3
        '
        Me.lblCaution3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution3.Location = New System.Drawing.Point(7, 964)
        Me.lblCaution3.Name = "lblCaution3"
        Me.lblCaution3.Size = New System.Drawing.Size(825, 16)
        Me.lblCaution3.TabIndex = 1579
        Me.lblCaution3.Text = "  2 取引先の登録番号欄に登録番号を記載した場合、取引先の氏名(名称)欄及び取引先の住所(所在地)欄の記載を省略"
        '
        'lblCaution1
        '
        Me.lblCaution1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution1.Location = New System.Drawing.Point(7, 930)
        Me.lblCaution1.Name = "lblCaution1"
        Me.lblCaution1.Size = New System.Drawing.Size(825, 16)
        Me.lblCaution1.TabIndex = 1576
        Me.lblCaution1.Text = "※1 継続的に課税資産の取得をおこなっている取引先のものについては、当課税期間中の取引金額の合計額を記" & _
            "載し、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　"
        '
        'cboShiireZei
        '
        Me.cboShiireZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboShiireZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboShiireZei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShiireZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShiireZei.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "税抜", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShiireZei.Location = New System.Drawing.Point(374, 44)
        Me.cboShiireZei.Name = "cboShiireZei"
        Me.cboShiireZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShiireZei.Size = New System.Drawing.Size(58, 20)
        Me.cboShiireZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.cboShiireZei.TabIndex = 1
        Me.cboShiireZei.Value = ""
        '
        'lblShiireZei
        '
        Me.lblShiireZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiireZei.Location = New System.Drawing.Point(11, 47)
        Me.lblShiireZei.Name = "lblShiireZei"
        Me.lblShiireZei.Size = New System.Drawing.Size(376, 15)
        Me.lblShiireZei.TabIndex = 1575
        Me.lblShiireZei.Text = "決算額欄の「税込」「税抜」を選択してください。"
        '
        'cboTanaShisanZei
        '
        Me.cboTanaShisanZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboTanaShisanZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboTanaShisanZei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTanaShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTanaShisanZei.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "税抜", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboTanaShisanZei.Location = New System.Drawing.Point(398, 658)
        Me.cboTanaShisanZei.Name = "cboTanaShisanZei"
        Me.cboTanaShisanZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboTanaShisanZei.Size = New System.Drawing.Size(58, 20)
        Me.cboTanaShisanZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.cboTanaShisanZei.TabIndex = 38
        Me.cboTanaShisanZei.Value = ""
        '
        'lblTanaShisanZei
        '
        Me.lblTanaShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanaShisanZei.Location = New System.Drawing.Point(11, 660)
        Me.lblTanaShisanZei.Name = "lblTanaShisanZei"
        Me.lblTanaShisanZei.Size = New System.Drawing.Size(401, 15)
        Me.lblTanaShisanZei.TabIndex = 1573
        Me.lblTanaShisanZei.Text = "取引金額等欄の「税込」「税抜」を選択してください。"
        '
        'cboKoteiShisanZei
        '
        Me.cboKoteiShisanZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboKoteiShisanZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboKoteiShisanZei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKoteiShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoteiShisanZei.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "税抜", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKoteiShisanZei.Location = New System.Drawing.Point(398, 1014)
        Me.cboKoteiShisanZei.Name = "cboKoteiShisanZei"
        Me.cboKoteiShisanZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKoteiShisanZei.Size = New System.Drawing.Size(58, 20)
        Me.cboKoteiShisanZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.cboKoteiShisanZei.TabIndex = 40
        Me.cboKoteiShisanZei.Value = ""
        '
        'lblKoteiShisanZei
        '
        Me.lblKoteiShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiShisanZei.Location = New System.Drawing.Point(11, 1017)
        Me.lblKoteiShisanZei.Name = "lblKoteiShisanZei"
        Me.lblKoteiShisanZei.Size = New System.Drawing.Size(401, 15)
        Me.lblKoteiShisanZei.TabIndex = 1571
        Me.lblKoteiShisanZei.Text = "取引金額等欄の「税込」「税抜」を選択してください。"
        '
        'ItemNumberLabel6
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.ItemNumberLabel6.Appearance = Appearance1
        Me.ItemNumberLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.ItemNumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel6.Location = New System.Drawing.Point(235, 302)
        Me.ItemNumberLabel6.Name = "lblNo6"
        Me.ItemNumberLabel6.Size = New System.Drawing.Size(31, 40)
        Me.ItemNumberLabel6.TabIndex = 39
        Me.ItemNumberLabel6.Text = "⑥"
        '
        'lblFudosanShotoku
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFudosanShotoku.Appearance = Appearance2
        Me.lblFudosanShotoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanShotoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.lblFudosanShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanShotoku.Location = New System.Drawing.Point(8, 263)
        Me.lblFudosanShotoku.Name = "lblFudosanShotoku"
        Me.lblFudosanShotoku.Size = New System.Drawing.Size(32, 118)
        Me.lblFudosanShotoku.TabIndex = 33
        Me.lblFudosanShotoku.Text = "不動産所得"
        '
        'lblJigyoShotoku
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoShotoku.Appearance = Appearance3
        Me.lblJigyoShotoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShotoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.lblJigyoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku.Location = New System.Drawing.Point(8, 107)
        Me.lblJigyoShotoku.Name = "lblJigyoShotoku"
        Me.lblJigyoShotoku.Size = New System.Drawing.Size(32, 153)
        Me.lblJigyoShotoku.TabIndex = 1
        Me.lblJigyoShotoku.Text = "事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "業" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "得"
        '
        'uclKanpuShisanMeisai2
        '
        Me.uclKanpuShisanMeisai2.IsNextUcl = False
        Me.uclKanpuShisanMeisai2.IsPrevUcl = False
        Me.uclKanpuShisanMeisai2.KomonsakiInfoData = Nothing
        Me.uclKanpuShisanMeisai2.Location = New System.Drawing.Point(7, 1036)
        Me.uclKanpuShisanMeisai2.Name = "uclKanpuShisanMeisai2"
        Me.uclKanpuShisanMeisai2.ShinkokushoYoshikiKbn = Nothing
        Me.uclKanpuShisanMeisai2.ShisanShuBetsu = Nothing
        Me.uclKanpuShisanMeisai2.Size = New System.Drawing.Size(828, 248)
        Me.uclKanpuShisanMeisai2.TabIndex = 41
        Me.uclKanpuShisanMeisai2.UserContext = Nothing
        '
        'uclKanpuShisanMeisai1
        '
        Me.uclKanpuShisanMeisai1.IsNextUcl = False
        Me.uclKanpuShisanMeisai1.IsPrevUcl = False
        Me.uclKanpuShisanMeisai1.KomonsakiInfoData = Nothing
        Me.uclKanpuShisanMeisai1.Location = New System.Drawing.Point(7, 680)
        Me.uclKanpuShisanMeisai1.Name = "uclKanpuShisanMeisai1"
        Me.uclKanpuShisanMeisai1.ShinkokushoYoshikiKbn = Nothing
        Me.uclKanpuShisanMeisai1.ShisanShuBetsu = Nothing
        Me.uclKanpuShisanMeisai1.Size = New System.Drawing.Size(828, 248)
        Me.uclKanpuShisanMeisai1.TabIndex = 39
        Me.uclKanpuShisanMeisai1.UserContext = Nothing
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotBottom
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(7, 583)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(824, 5)
        Me.JalnorexLine48.TabIndex = 5
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotBottom
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(7, 540)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(824, 5)
        Me.JalnorexLine50.TabIndex = 85
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.DotBottom
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(7, 380)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(824, 5)
        Me.JalnorexLine33.TabIndex = 54
        Me.JalnorexLine33.TabStop = False
        '
        'lblKessangaku
        '
        Me.lblKessangaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessangaku.JustifyFull = True
        Me.lblKessangaku.Location = New System.Drawing.Point(316, 80)
        Me.lblKessangaku.Name = "lblKessangaku"
        Me.lblKessangaku.Size = New System.Drawing.Size(91, 16)
        Me.lblKessangaku.TabIndex = 73
        Me.lblKessangaku.Text = "決算額"
        '
        'lblTokushuJijo
        '
        Me.lblTokushuJijo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokushuJijo.Location = New System.Drawing.Point(1, 1299)
        Me.lblTokushuJijo.Name = "lblTokushuJijo"
        Me.lblTokushuJijo.Size = New System.Drawing.Size(788, 16)
        Me.lblTokushuJijo.TabIndex = 1570
        Me.lblTokushuJijo.Text = "４ 本年中の特殊事情(顕著な増減事項等及びその理由を記載してください。)"
        '
        'lblKoteiShisanTitle
        '
        Me.lblKoteiShisanTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiShisanTitle.Location = New System.Drawing.Point(1, 999)
        Me.lblKoteiShisanTitle.Name = "lblKoteiShisanTitle"
        Me.lblKoteiShisanTitle.Size = New System.Drawing.Size(788, 16)
        Me.lblKoteiShisanTitle.TabIndex = 1567
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
