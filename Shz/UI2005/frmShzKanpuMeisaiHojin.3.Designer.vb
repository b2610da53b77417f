Partial Class frmShzKanpuMeisaiHojin
    Inherits frmShzTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlTop = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.cboKoteiShisanZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor
        Me.lblKoteiShisanZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboTanaShisanZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor
        Me.lblTanaShisanZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboShiireZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor
        Me.lblShiireZei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShiireIgai5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclKanpuShisanMeisai1 = New uclShzKanpuShisanMeisai
        Me.NumberLabel6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMaruI4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblMaruI1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.uclKanpuShisanMeisai2 = New uclShzKanpuShisanMeisai
        Me.txtKazeiShiireIgai9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKessangaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKessangaku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiShiireIgai4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKessangaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiShiiredaka5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.NumberLabel5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojoTorihikiKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMaruI2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtKazeiShiireIgai7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiShiireTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShiireIgai8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKessangaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiiredaka9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.NumberLabel9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMaruI5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKoteiShisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShiiredaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShiiredaka10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKessangaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireIgai6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKessangaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireIgai2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKessangaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireIgai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKessangaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.NumberLabel10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShiireKojoZeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShiiredaka8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSonota2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKazeiShiiredaka7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiiredaka6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.NumberLabel7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKurinobeShisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShisanKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojoTorihikiKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojoTaishogaiKingaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHidarinouchi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShisanShutokukagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMaruRo4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblMaruI6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.BracketLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMaruRo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblKazeiShiire2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblRoran2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIran2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.CategoryLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojoTaishogaiKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHidarinouchi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKessangaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMaruRo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblMaruI3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.BracketLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMaruRo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.txtKazeiShiiredaka4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiiredaka3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiireIgai3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKessangaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiiredaka2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiShiiredaka1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiShiire1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblRoran1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblIran1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShokei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.NumberLabel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.NumberLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.NumberLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.NumberLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHanbaihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSonekikamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.CategoryLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSonota1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.NonOperatingExpenseLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtTokushuJijo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiLineTextBox
        Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTokushuJijo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCaution2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCaution4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCaution3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCaution1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTanaoroshiTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKoteiShisanTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShiireKingakuMeisai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.pnlTop.SuspendLayout()
        CType(Me.cboKoteiShisanZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTanaShisanZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShiireZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiireIgai3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessangaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShiiredaka1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(764, 547)
        Me.btnAffirmation.TabIndex = 21
        '
        'pnlTop
        '
        Me.pnlTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlTop.AutoScroll = True
        Me.pnlTop.Controls.Add(Me.cboKoteiShisanZei)
        Me.pnlTop.Controls.Add(Me.lblKoteiShisanZei)
        Me.pnlTop.Controls.Add(Me.cboTanaShisanZei)
        Me.pnlTop.Controls.Add(Me.lblTanaShisanZei)
        Me.pnlTop.Controls.Add(Me.cboShiireZei)
        Me.pnlTop.Controls.Add(Me.lblShiireZei)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai5)
        Me.pnlTop.Controls.Add(Me.JalnorexLine2)
        Me.pnlTop.Controls.Add(Me.uclKanpuShisanMeisai1)
        Me.pnlTop.Controls.Add(Me.NumberLabel6)
        Me.pnlTop.Controls.Add(Me.lblMaruI4)
        Me.pnlTop.Controls.Add(Me.lblMaruI1)
        Me.pnlTop.Controls.Add(Me.uclKanpuShisanMeisai2)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai9)
        Me.pnlTop.Controls.Add(Me.txtKessangaku9)
        Me.pnlTop.Controls.Add(Me.txtKessangaku5)
        Me.pnlTop.Controls.Add(Me.JalnorexLine8)
        Me.pnlTop.Controls.Add(Me.JalnorexLine7)
        Me.pnlTop.Controls.Add(Me.JalnorexLine6)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai4)
        Me.pnlTop.Controls.Add(Me.txtKessangaku4)
        Me.pnlTop.Controls.Add(Me.JalnorexLine19)
        Me.pnlTop.Controls.Add(Me.JalnorexLine18)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka5)
        Me.pnlTop.Controls.Add(Me.JalnorexLine26)
        Me.pnlTop.Controls.Add(Me.NumberLabel5)
        Me.pnlTop.Controls.Add(Me.lblKojoTorihikiKingaku1)
        Me.pnlTop.Controls.Add(Me.lblMaruI2)
        Me.pnlTop.Controls.Add(Me.JalnorexLine21)
        Me.pnlTop.Controls.Add(Me.JalnorexLine36)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai7)
        Me.pnlTop.Controls.Add(Me.lblKazeiShiireTitle)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai8)
        Me.pnlTop.Controls.Add(Me.txtKessangaku8)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka9)
        Me.pnlTop.Controls.Add(Me.JalnorexLine5)
        Me.pnlTop.Controls.Add(Me.JalnorexLine4)
        Me.pnlTop.Controls.Add(Me.JalnorexLine3)
        Me.pnlTop.Controls.Add(Me.NumberLabel9)
        Me.pnlTop.Controls.Add(Me.lblTotal)
        Me.pnlTop.Controls.Add(Me.lblMaruI5)
        Me.pnlTop.Controls.Add(Me.lblKoteiShisan)
        Me.pnlTop.Controls.Add(Me.lblShiiredaka)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka10)
        Me.pnlTop.Controls.Add(Me.txtKessangaku7)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai6)
        Me.pnlTop.Controls.Add(Me.txtKessangaku6)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai2)
        Me.pnlTop.Controls.Add(Me.txtKessangaku2)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai1)
        Me.pnlTop.Controls.Add(Me.txtKessangaku1)
        Me.pnlTop.Controls.Add(Me.lblShohizeigaku)
        Me.pnlTop.Controls.Add(Me.JalnorexLine35)
        Me.pnlTop.Controls.Add(Me.NumberLabel10)
        Me.pnlTop.Controls.Add(Me.lblShiireKojoZeigaku)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka8)
        Me.pnlTop.Controls.Add(Me.JalnorexLine32)
        Me.pnlTop.Controls.Add(Me.lblNo8)
        Me.pnlTop.Controls.Add(Me.lblSonota2)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka7)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka6)
        Me.pnlTop.Controls.Add(Me.JalnorexLine22)
        Me.pnlTop.Controls.Add(Me.JalnorexLine23)
        Me.pnlTop.Controls.Add(Me.JalnorexLine27)
        Me.pnlTop.Controls.Add(Me.JalnorexLine28)
        Me.pnlTop.Controls.Add(Me.JalnorexLine29)
        Me.pnlTop.Controls.Add(Me.JalnorexLine30)
        Me.pnlTop.Controls.Add(Me.NumberLabel7)
        Me.pnlTop.Controls.Add(Me.lblKurinobeShisan)
        Me.pnlTop.Controls.Add(Me.lblShisanKamoku)
        Me.pnlTop.Controls.Add(Me.lblKojoTorihikiKingaku2)
        Me.pnlTop.Controls.Add(Me.lblKojoTaishogaiKingaku2)
        Me.pnlTop.Controls.Add(Me.lblHidarinouchi2)
        Me.pnlTop.Controls.Add(Me.lblShisanShutokukagaku)
        Me.pnlTop.Controls.Add(Me.lblMaruRo4)
        Me.pnlTop.Controls.Add(Me.lblMaruI6)
        Me.pnlTop.Controls.Add(Me.BracketLabel2)
        Me.pnlTop.Controls.Add(Me.lblMaruRo3)
        Me.pnlTop.Controls.Add(Me.lblKazeiShiire2)
        Me.pnlTop.Controls.Add(Me.lblRoran2)
        Me.pnlTop.Controls.Add(Me.lblIran2)
        Me.pnlTop.Controls.Add(Me.CategoryLabel2)
        Me.pnlTop.Controls.Add(Me.lblKojoTaishogaiKingaku1)
        Me.pnlTop.Controls.Add(Me.lblHidarinouchi1)
        Me.pnlTop.Controls.Add(Me.lblKessangaku)
        Me.pnlTop.Controls.Add(Me.lblMaruRo2)
        Me.pnlTop.Controls.Add(Me.lblMaruI3)
        Me.pnlTop.Controls.Add(Me.BracketLabel1)
        Me.pnlTop.Controls.Add(Me.lblMaruRo1)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka4)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka3)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiireIgai3)
        Me.pnlTop.Controls.Add(Me.txtKessangaku3)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka2)
        Me.pnlTop.Controls.Add(Me.txtKazeiShiiredaka1)
        Me.pnlTop.Controls.Add(Me.lblKazeiShiire1)
        Me.pnlTop.Controls.Add(Me.lblRoran1)
        Me.pnlTop.Controls.Add(Me.lblIran1)
        Me.pnlTop.Controls.Add(Me.lblShokei)
        Me.pnlTop.Controls.Add(Me.JalnorexLine20)
        Me.pnlTop.Controls.Add(Me.JalnorexLine17)
        Me.pnlTop.Controls.Add(Me.JalnorexLine16)
        Me.pnlTop.Controls.Add(Me.JalnorexLine15)
        Me.pnlTop.Controls.Add(Me.JalnorexLine14)
        Me.pnlTop.Controls.Add(Me.JalnorexLine13)
        Me.pnlTop.Controls.Add(Me.JalnorexLine12)
        Me.pnlTop.Controls.Add(Me.JalnorexLine11)
        Me.pnlTop.Controls.Add(Me.JalnorexLine10)
        Me.pnlTop.Controls.Add(Me.JalnorexLine9)
        Me.pnlTop.Controls.Add(Me.NumberLabel4)
        Me.pnlTop.Controls.Add(Me.NumberLabel3)
        Me.pnlTop.Controls.Add(Me.NumberLabel2)
        Me.pnlTop.Controls.Add(Me.NumberLabel1)
        Me.pnlTop.Controls.Add(Me.lblHanbaihi)
        Me.pnlTop.Controls.Add(Me.lblSonekikamoku)
        Me.pnlTop.Controls.Add(Me.CategoryLabel1)
        Me.pnlTop.Controls.Add(Me.lblSonota1)
        Me.pnlTop.Controls.Add(Me.NonOperatingExpenseLabel)
        Me.pnlTop.Controls.Add(Me.JalnorexLine1)
        Me.pnlTop.Controls.Add(Me.txtTokushuJijo)
        Me.pnlTop.Controls.Add(Me.JalnorexLine80)
        Me.pnlTop.Controls.Add(Me.JalnorexLine81)
        Me.pnlTop.Controls.Add(Me.lblTokushuJijo)
        Me.pnlTop.Controls.Add(Me.lblCaution2)
        Me.pnlTop.Controls.Add(Me.lblCaution4)
        Me.pnlTop.Controls.Add(Me.lblCaution3)
        Me.pnlTop.Controls.Add(Me.lblCaution1)
        Me.pnlTop.Controls.Add(Me.lblTanaoroshiTitle)
        Me.pnlTop.Controls.Add(Me.lblKoteiShisanTitle)
        Me.pnlTop.Controls.Add(Me.lblShiireKingakuMeisai)
        Me.pnlTop.Location = New System.Drawing.Point(9, 32)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(853, 464)
        Me.pnlTop.TabIndex = 0
        '
        'cboKoteiShisanZei
        '
        Me.cboKoteiShisanZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboKoteiShisanZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboKoteiShisanZei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKoteiShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoteiShisanZei.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "税抜", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKoteiShisanZei.Location = New System.Drawing.Point(408, 935)
        Me.cboKoteiShisanZei.Name = "cboKoteiShisanZei"
        Me.cboKoteiShisanZei.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboKoteiShisanZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.cboKoteiShisanZei.Size = New System.Drawing.Size(58, 20)
        Me.cboKoteiShisanZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.cboKoteiShisanZei.TabIndex = 18
        Me.cboKoteiShisanZei.TextMargins = New GrapeCity.Win.Input.Margins(3, 3, 1, 1)
        Me.cboKoteiShisanZei.Value = "税込"
        '
        'lblKoteiShisanZei
        '
        Me.lblKoteiShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiShisanZei.Location = New System.Drawing.Point(8, 937)
        Me.lblKoteiShisanZei.Name = "lblKoteiShisanZei"
        Me.lblKoteiShisanZei.Size = New System.Drawing.Size(406, 16)
        Me.lblKoteiShisanZei.TabIndex = 1689
        Me.lblKoteiShisanZei.Text = "取引金額等欄の「税込」「税抜」を選択してください。"
        '
        'cboTanaShisanZei
        '
        Me.cboTanaShisanZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboTanaShisanZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboTanaShisanZei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTanaShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTanaShisanZei.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "税抜", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboTanaShisanZei.Location = New System.Drawing.Point(408, 576)
        Me.cboTanaShisanZei.Name = "cboTanaShisanZei"
        Me.cboTanaShisanZei.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboTanaShisanZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.cboTanaShisanZei.Size = New System.Drawing.Size(58, 20)
        Me.cboTanaShisanZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.cboTanaShisanZei.TabIndex = 16
        Me.cboTanaShisanZei.TextMargins = New GrapeCity.Win.Input.Margins(3, 3, 1, 1)
        Me.cboTanaShisanZei.Value = "税込"
        '
        'lblTanaShisanZei
        '
        Me.lblTanaShisanZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanaShisanZei.Location = New System.Drawing.Point(8, 578)
        Me.lblTanaShisanZei.Name = "lblTanaShisanZei"
        Me.lblTanaShisanZei.Size = New System.Drawing.Size(406, 16)
        Me.lblTanaShisanZei.TabIndex = 1687
        Me.lblTanaShisanZei.Text = "取引金額等欄の「税込」「税抜」を選択してください。"
        '
        'cboShiireZei
        '
        Me.cboShiireZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboShiireZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboShiireZei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShiireZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShiireZei.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "税抜", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShiireZei.Location = New System.Drawing.Point(530, 39)
        Me.cboShiireZei.Name = "cboShiireZei"
        Me.cboShiireZei.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "税込", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.cboShiireZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.cboShiireZei.Size = New System.Drawing.Size(58, 20)
        Me.cboShiireZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.cboShiireZei.TabIndex = 0
        Me.cboShiireZei.TextMargins = New GrapeCity.Win.Input.Margins(3, 3, 1, 1)
        Me.cboShiireZei.Value = "税込"
        '
        'lblShiireZei
        '
        Me.lblShiireZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiireZei.Location = New System.Drawing.Point(8, 41)
        Me.lblShiireZei.Name = "lblShiireZei"
        Me.lblShiireZei.Size = New System.Drawing.Size(524, 16)
        Me.lblShiireZei.TabIndex = 1685
        Me.lblShiireZei.Text = "決算額欄及び資産の取得価額欄の「税込」「税抜」を選択してください。"
        '
        'txtKazeiShiireIgai5
        '
        Me.txtKazeiShiireIgai5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireIgai5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai5.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAlways
        Me.txtKazeiShiireIgai5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.txtKazeiShiireIgai5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireIgai5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai5.Location = New System.Drawing.Point(465, 265)
        Me.txtKazeiShiireIgai5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai5.Name = "txtKazeiShiireIgai5"
        Me.txtKazeiShiireIgai5.ReadOnly = True
        Me.txtKazeiShiireIgai5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKazeiShiireIgai5.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai5.TabIndex = 13
        Me.txtKazeiShiireIgai5.TabStop = False
        Me.txtKazeiShiireIgai5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiShiireIgai5.Value = Nothing
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Kagi
        Me.JalnorexLine2.Location = New System.Drawing.Point(453, 257)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(189, 40)
        Me.JalnorexLine2.TabIndex = 1684
        Me.JalnorexLine2.TabStop = False
        '
        'uclKanpuShisanMeisai1
        '
        Me.uclKanpuShisanMeisai1.GamenKbn = Nothing
        Me.uclKanpuShisanMeisai1.IsNextUcl = False
        Me.uclKanpuShisanMeisai1.IsPrevUcl = False
        Me.uclKanpuShisanMeisai1.KomonsakiInfoData = Nothing
        Me.uclKanpuShisanMeisai1.Location = New System.Drawing.Point(6, 598)
        Me.uclKanpuShisanMeisai1.Name = "uclKanpuShisanMeisai1"
        Me.uclKanpuShisanMeisai1.ShinkokushoYoshikiKbn = Nothing
        Me.uclKanpuShisanMeisai1.ShisanShuBetsu = Nothing
        Me.uclKanpuShisanMeisai1.Size = New System.Drawing.Size(828, 248)
        Me.uclKanpuShisanMeisai1.TabIndex = 17
        Me.uclKanpuShisanMeisai1.UserContext = Nothing
        '
        'NumberLabel6
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.NumberLabel6.Appearance = Appearance1
        Me.NumberLabel6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.NumberLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.NumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel6.Location = New System.Drawing.Point(234, 339)
        Me.NumberLabel6.Name = "lblNo6"
        Me.NumberLabel6.Size = New System.Drawing.Size(32, 40)
        Me.NumberLabel6.TabIndex = 1646
        Me.NumberLabel6.Text = "⑥"
        '
        'lblMaruI4
        '
        Me.lblMaruI4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI4.IsEllipse = True
        Me.lblMaruI4.Location = New System.Drawing.Point(268, 304)
        Me.lblMaruI4.Name = "lblMaruI4"
        Me.lblMaruI4.Size = New System.Drawing.Size(20, 20)
        Me.lblMaruI4.TabIndex = 1632
        Me.lblMaruI4.TabStop = False
        Me.lblMaruI4.Text = "イ"
        Me.lblMaruI4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaruI1
        '
        Me.lblMaruI1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaruI1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaruI1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaruI1.IsEllipse = True
        Me.lblMaruI1.Location = New System.Drawing.Point(268, 66)
        Me.lblMaruI1.Name = "lblMaruI1"
        Me.lblMaruI1.Size = New System.Drawing.Size(20, 20)
        Me.lblMaruI1.TabIndex = 1617
        Me.lblMaruI1.TabStop = False
        Me.lblMaruI1.Text = "イ"
        Me.lblMaruI1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'uclKanpuShisanMeisai2
        '
        Me.uclKanpuShisanMeisai2.GamenKbn = Nothing
        Me.uclKanpuShisanMeisai2.IsNextUcl = False
        Me.uclKanpuShisanMeisai2.IsPrevUcl = False
        Me.uclKanpuShisanMeisai2.KomonsakiInfoData = Nothing
        Me.uclKanpuShisanMeisai2.Location = New System.Drawing.Point(6, 957)
        Me.uclKanpuShisanMeisai2.Name = "uclKanpuShisanMeisai2"
        Me.uclKanpuShisanMeisai2.ShinkokushoYoshikiKbn = Nothing
        Me.uclKanpuShisanMeisai2.ShisanShuBetsu = Nothing
        Me.uclKanpuShisanMeisai2.Size = New System.Drawing.Size(828, 248)
        Me.uclKanpuShisanMeisai2.TabIndex = 19
        Me.uclKanpuShisanMeisai2.UserContext = Nothing
        '
        'txtKazeiShiireIgai9
        '
        Me.txtKazeiShiireIgai9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireIgai9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShiireIgai9.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAlways
        Me.txtKazeiShiireIgai9.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.txtKazeiShiireIgai9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShiireIgai9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShiireIgai9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiShiireIgai9.Location = New System.Drawing.Point(465, 464)
        Me.txtKazeiShiireIgai9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKazeiShiireIgai9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKazeiShiireIgai9.Name = "txtKazeiShiireIgai9"
        Me.txtKazeiShiireIgai9.ReadOnly = True
        Me.txtKazeiShiireIgai9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKazeiShiireIgai9.Size = New System.Drawing.Size(165, 25)
        Me.txtKazeiShiireIgai9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShiireIgai9.TabIndex = 25
        Me.txtKazeiShiireIgai9.TabStop = False
        Me.txtKazeiShiireIgai9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiShiireIgai9.Value = Nothing
        '
        'txtKessangaku9
        '
        Me.txtKessangaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessangaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessangaku9.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAlways
        Me.txtKessangaku9.ControlEffect = GrapeCity.Win.Input.ControlEffect.Default
        Me.txtKessangaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessangaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessangaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKessangaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessangaku9.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessangaku9.Location = New System.Drawing.Point(277, 464)
        Me.txtKessangaku9.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKessangaku9.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKessangaku9.Name = "txtKessangaku9"
        Me.txtKessangaku9.ReadOnly = True
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
    End Sub

End Class
