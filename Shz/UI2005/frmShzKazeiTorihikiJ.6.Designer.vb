Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmShzKazeiTorihikiJ
    Inherits frmShzTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblJigyoSyotoku = New Framework.UI.JalnorexLabel
        Me.lblKazeiTorihikiJ = New Framework.UI.JalnorexLabel
        Me.JalnorexPanel2 = New Framework.UI.JalnorexPanel
        Me.GridLabelC2 = New Framework.UI.JalnorexLabel
        Me.GridLabelB2 = New Framework.UI.JalnorexLabel
        Me.GridLabelA2 = New Framework.UI.JalnorexLabel
        Me.GridLabelC1 = New Framework.UI.JalnorexLabel
        Me.GridLabelB1 = New Framework.UI.JalnorexLabel
        Me.GridLabelA1 = New Framework.UI.JalnorexLabel
        Me.lblKamoku = New Framework.UI.JalnorexLabel
        Me.JalnorexLine2 = New Framework.UI.JalnorexLine
        Me.pnlKazeiTorihikiJ = New Framework.UI.JalnorexPanel
        Me.RowNumberLabel21 = New Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine80 = New Framework.UI.JalnorexLine
        Me.lblZappi = New Framework.UI.JalnorexLabel
        Me.JalnorexLine160 = New Framework.UI.JalnorexLine
        Me.lblKishuTana = New Framework.UI.JalnorexLabel
        Me.JalnorexLine159 = New Framework.UI.JalnorexLine
        Me.JalnorexLine158 = New Framework.UI.JalnorexLine
        Me.lblSiireKingaku = New Framework.UI.JalnorexLabel
        Me.lblUriageGenkaShoKei = New Framework.UI.JalnorexLabel
        Me.JalnorexLine154 = New Framework.UI.JalnorexLine
        Me.lblKimatsuTana = New Framework.UI.JalnorexLabel
        Me.JalnorexLine153 = New Framework.UI.JalnorexLine
        Me.lblSasihikiGenka = New Framework.UI.JalnorexLabel
        Me.JalnorexLine150 = New Framework.UI.JalnorexLine
        Me.lblSasihikiKingaku1 = New Framework.UI.JalnorexLabel
        Me.TaxAdjustmentLabel = New Framework.UI.JalnorexLabel
        Me.JalnorexLine149 = New Framework.UI.JalnorexLine
        Me.JalnorexLine148 = New Framework.UI.JalnorexLine
        Me.lblNidukuriUntin = New Framework.UI.JalnorexLabel
        Me.JalnorexLine147 = New Framework.UI.JalnorexLine
        Me.lblSuidoKonetsuhi = New Framework.UI.JalnorexLabel
        Me.JalnorexLine146 = New Framework.UI.JalnorexLine
        Me.TravelTransportCostLabel = New Framework.UI.JalnorexLabel
        Me.JalnorexLine145 = New Framework.UI.JalnorexLine
        Me.lblTsusinhi = New Framework.UI.JalnorexLabel
        Me.JalnorexLine143 = New Framework.UI.JalnorexLine
        Me.lblKokokuSendenhi = New Framework.UI.JalnorexLabel
        Me.JalnorexLine142 = New Framework.UI.JalnorexLine
        Me.lblSettaiKosaihi = New Framework.UI.JalnorexLabel
        Me.JalnorexLine141 = New Framework.UI.JalnorexLine
        Me.lblSongaiHokenryo = New Framework.UI.JalnorexLabel
        Me.JalnorexLine140 = New Framework.UI.JalnorexLine
        Me.lblShuzenhi = New Framework.UI.JalnorexLabel
        Me.JalnorexLine139 = New Framework.UI.JalnorexLine
        Me.lblSyomohinhi = New Framework.UI.JalnorexLabel
        Me.JalnorexLine138 = New Framework.UI.JalnorexLine
        Me.CostAmortizationLabel = New Framework.UI.JalnorexLabel
        Me.JalnorexLine137 = New Framework.UI.JalnorexLine
        Me.lblFukuriKoseihi = New Framework.UI.JalnorexLabel
        Me.JalnorexLine136 = New Framework.UI.JalnorexLine
        Me.lblKyuryoTingin = New Framework.UI.JalnorexLabel
        Me.JalnorexLine99 = New Framework.UI.JalnorexLine
        Me.lblGaityuKotin = New Framework.UI.JalnorexLabel
        Me.JalnorexLine98 = New Framework.UI.JalnorexLine
        Me.lblRisiWaribikiryo = New Framework.UI.JalnorexLabel
        Me.JalnorexLine81 = New Framework.UI.JalnorexLine
        Me.lblTidaiYatin = New Framework.UI.JalnorexLabel
        Me.lblKasidaoraekin = New Framework.UI.JalnorexLabel
        Me.txtKamokuName6 = New Framework.UI.JalnorexTextEditor
        Me.txtKamokuName5 = New Framework.UI.JalnorexTextEditor
        Me.JalnorexLine77 = New Framework.UI.JalnorexLine
        Me.JalnorexLine76 = New Framework.UI.JalnorexLine
        Me.txtKamokuName4 = New Framework.UI.JalnorexTextEditor
        Me.txtKamokuName3 = New Framework.UI.JalnorexTextEditor
        Me.txtKamokuName2 = New Framework.UI.JalnorexTextEditor
        Me.JalnorexLine64 = New Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Framework.UI.JalnorexLine
        Me.txtKamokuName1 = New Framework.UI.JalnorexTextEditor
        Me.JalnorexLine53 = New Framework.UI.JalnorexLine
        Me.lblHi = New Framework.UI.JalnorexLabel
        Me.lblKei = New Framework.UI.JalnorexLabel
        Me.txtKamoku6C = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine31 = New Framework.UI.JalnorexLine
        Me.txtKamoku6B = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine37 = New Framework.UI.JalnorexLine
        Me.txtKamoku6A = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine38 = New Framework.UI.JalnorexLine
        Me.txtKyuryoTinginC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine28 = New Framework.UI.JalnorexLine
        Me.txtSongaiHokenryoB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine10 = New Framework.UI.JalnorexLine
        Me.txtSettaiKosaihiB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine22 = New Framework.UI.JalnorexLine
        Me.txtKokokuSendenhiB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine24 = New Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Framework.UI.JalnorexLine
        Me.txtKeihiTotalC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine133 = New Framework.UI.JalnorexLine
        Me.txtKeihiTotalB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine134 = New Framework.UI.JalnorexLine
        Me.txtKeihiTotalA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine135 = New Framework.UI.JalnorexLine
        Me.txtZappiC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine127 = New Framework.UI.JalnorexLine
        Me.txtZappiB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine128 = New Framework.UI.JalnorexLine
        Me.txtZappiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine129 = New Framework.UI.JalnorexLine
        Me.txtKamoku5C = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine130 = New Framework.UI.JalnorexLine
        Me.txtKamoku5B = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine131 = New Framework.UI.JalnorexLine
        Me.txtKamoku5A = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine132 = New Framework.UI.JalnorexLine
        Me.txtKamoku4C = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine121 = New Framework.UI.JalnorexLine
        Me.txtKamoku4B = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine122 = New Framework.UI.JalnorexLine
        Me.txtKamoku4A = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine123 = New Framework.UI.JalnorexLine
        Me.txtKamoku3C = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine124 = New Framework.UI.JalnorexLine
        Me.txtKamoku3B = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine125 = New Framework.UI.JalnorexLine
        Me.txtKamoku3A = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine126 = New Framework.UI.JalnorexLine
        Me.JalnorexLine117 = New Framework.UI.JalnorexLine
        Me.JalnorexLine118 = New Framework.UI.JalnorexLine
        Me.txtKamoku2B = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine119 = New Framework.UI.JalnorexLine
        Me.txtKamoku2A = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine120 = New Framework.UI.JalnorexLine
        Me.txtKamoku2C = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine114 = New Framework.UI.JalnorexLine
        Me.txtKamoku1B = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine115 = New Framework.UI.JalnorexLine
        Me.txtKamoku1A = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine116 = New Framework.UI.JalnorexLine
        Me.txtKamoku1C = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine111 = New Framework.UI.JalnorexLine
        Me.txtKasidaorekinB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine112 = New Framework.UI.JalnorexLine
        Me.txtKasidaorekinA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine113 = New Framework.UI.JalnorexLine
        Me.JalnorexLine107 = New Framework.UI.JalnorexLine
        Me.JalnorexLine108 = New Framework.UI.JalnorexLine
        Me.txtRisiWaribikiryoB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine109 = New Framework.UI.JalnorexLine
        Me.txtRisiWaribikiryoA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine110 = New Framework.UI.JalnorexLine
        Me.txtTidaiYatinC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine8 = New Framework.UI.JalnorexLine
        Me.txtTidaiYatinB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine9 = New Framework.UI.JalnorexLine
        Me.txtTidaiYatinA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine26 = New Framework.UI.JalnorexLine
        Me.txtGaityuKotinC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine104 = New Framework.UI.JalnorexLine
        Me.txtGaityuKotinB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine105 = New Framework.UI.JalnorexLine
        Me.txtGaityuKotinA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine106 = New Framework.UI.JalnorexLine
        Me.JalnorexLine100 = New Framework.UI.JalnorexLine
        Me.JalnorexLine101 = New Framework.UI.JalnorexLine
        Me.txtGenkasyokyakuhiB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine102 = New Framework.UI.JalnorexLine
        Me.txtGenkasyokyakuhiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine103 = New Framework.UI.JalnorexLine
        Me.txtFukuriKoseihiB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine97 = New Framework.UI.JalnorexLine
        Me.txtFukuriKoseihiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine96 = New Framework.UI.JalnorexLine
        Me.JalnorexLine92 = New Framework.UI.JalnorexLine
        Me.JalnorexLine93 = New Framework.UI.JalnorexLine
        Me.txtFukuriKoseihiC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine94 = New Framework.UI.JalnorexLine
        Me.txtKyuryoTinginA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine95 = New Framework.UI.JalnorexLine
        Me.JalnorexLine88 = New Framework.UI.JalnorexLine
        Me.JalnorexLine89 = New Framework.UI.JalnorexLine
        Me.txtSyomohinhiC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine90 = New Framework.UI.JalnorexLine
        Me.txtSyomohinhiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine91 = New Framework.UI.JalnorexLine
        Me.JalnorexLine84 = New Framework.UI.JalnorexLine
        Me.JalnorexLine85 = New Framework.UI.JalnorexLine
        Me.txtShuzenhiC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine86 = New Framework.UI.JalnorexLine
        Me.txtShuzenhiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine87 = New Framework.UI.JalnorexLine
        Me.txtKyuryoTinginB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine82 = New Framework.UI.JalnorexLine
        Me.txtSongaiHokenryoA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine83 = New Framework.UI.JalnorexLine
        Me.txtSettaiKosaihiC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine78 = New Framework.UI.JalnorexLine
        Me.txtSettaiKosaihiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine79 = New Framework.UI.JalnorexLine
        Me.JalnorexLine74 = New Framework.UI.JalnorexLine
        Me.JalnorexLine75 = New Framework.UI.JalnorexLine
        Me.txtKokokuSendenhiC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine73 = New Framework.UI.JalnorexLine
        Me.txtKokokuSendenhiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine72 = New Framework.UI.JalnorexLine
        Me.txtTsusinhiC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine69 = New Framework.UI.JalnorexLine
        Me.txtTsusinhiB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine70 = New Framework.UI.JalnorexLine
        Me.txtTsusinhiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine71 = New Framework.UI.JalnorexLine
        Me.txtRyohiKotsuhiC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine66 = New Framework.UI.JalnorexLine
        Me.txtRyohiKotsuhiB = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine67 = New Framework.UI.JalnorexLine
        Me.txtRyohiKotsuhiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine68 = New Framework.UI.JalnorexLine
        Me.txtSuidoKonetsuhiC = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine65 = New Framework.UI.JalnorexLine
        Me.txtSuidoKonetsuhiA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine63 = New Framework.UI.JalnorexLine
        Me.txtNidukuriUntinC = New Framework.UI.JalnorexNumericEditor
        Me.txtNidukuriUntinB = New Framework.UI.JalnorexNumericEditor
        Me.txtNidukuriUntinA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine60 = New Framework.UI.JalnorexLine
        Me.JalnorexLine61 = New Framework.UI.JalnorexLine
        Me.JalnorexLine62 = New Framework.UI.JalnorexLine
        Me.txtSozeikokaC = New Framework.UI.JalnorexNumericEditor
        Me.txtSozeikokaB = New Framework.UI.JalnorexNumericEditor
        Me.txtSozeikokaA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine59 = New Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Framework.UI.JalnorexLine
        Me.lblKeihiTotal = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel32 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel31 = New Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine51 = New Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Framework.UI.JalnorexLine
        Me.RowNumberLabel24 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel30 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel29 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel28 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel27 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel26 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel25 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel23 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel22 = New Framework.UI.JalnorexTransparentLabel
        Me.RowNumberLabel20 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel19 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel18 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel17 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel16 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel15 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel14 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel13 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel12 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel11 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel10 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel9 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel8 = New Framework.UI.JalnorexLabel
        Me.ExpenseLabel = New Framework.UI.JalnorexLabel
        Me.JalnorexLine36 = New Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Framework.UI.JalnorexLine
        Me.txtSasihikiKingaku1A = New Framework.UI.JalnorexNumericEditor
        Me.txtSasihikiGenkaA = New Framework.UI.JalnorexNumericEditor
        Me.txtKimatsuTanaA = New Framework.UI.JalnorexNumericEditor
        Me.txtUriageGenkaShoKeiA = New Framework.UI.JalnorexNumericEditor
        Me.txtSiireKingakuB = New Framework.UI.JalnorexNumericEditor
        Me.txtSiireKingakuA = New Framework.UI.JalnorexNumericEditor
        Me.txtSiireKingakuC = New Framework.UI.JalnorexNumericEditor
        Me.txtKishuTanaA = New Framework.UI.JalnorexNumericEditor
        Me.txtUriageKingakuC = New Framework.UI.JalnorexNumericEditor
        Me.txtUriageKingakuB = New Framework.UI.JalnorexNumericEditor
        Me.txtUriageKingakuA = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine29 = New Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Framework.UI.JalnorexLine
        Me.lblEnC = New Framework.UI.JalnorexLabel
        Me.lblEnB = New Framework.UI.JalnorexLabel
        Me.lblEnA = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel7 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel6 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel5 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel4 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel3 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel2 = New Framework.UI.JalnorexLabel
        Me.RowNumberLabel1 = New Framework.UI.JalnorexLabel
        Me.lblUriageKingaku = New Framework.UI.JalnorexLabel
        Me.lblUriageGenka = New Framework.UI.JalnorexLabel
        Me.JalnorexLine50 = New Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Framework.UI.JalnorexLine
        Me.JalnorexPanel1 = New Framework.UI.JalnorexPanel
        Me.JalnorexLine151 = New Framework.UI.JalnorexLine
        Me.JalnorexLine155 = New Framework.UI.JalnorexLine
        Me.JalnorexLine152 = New Framework.UI.JalnorexLine
        Me.txtSasihikiKingaku2A = New Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine157 = New Framework.UI.JalnorexLine
        Me.NumberLabel = New Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine56 = New Framework.UI.JalnorexLine
        Me.lblSasihikiKingaku2 = New Framework.UI.JalnorexLabel
        Me.JalnorexLine161 = New Framework.UI.JalnorexLine
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New System.Windows.Forms.Label
        Me.JalnorexPanel2.SuspendLayout()
        Me.pnlKazeiTorihikiJ.SuspendLayout()
        CType(Me.txtKamokuName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku6C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuryoTinginC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSongaiHokenryoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSettaiKosaihiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKokokuSendenhiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeihiTotalC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeihiTotalB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeihiTotalA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZappiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZappiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZappiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasidaorekinB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasidaorekinA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRisiWaribikiryoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRisiWaribikiryoA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTidaiYatinC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTidaiYatinB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTidaiYatinA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGaityuKotinC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGaityuKotinB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGaityuKotinA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenkasyokyakuhiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenkasyokyakuhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukuriKoseihiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukuriKoseihiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFukuriKoseihiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuryoTinginA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyomohinhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyomohinhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuzenhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuzenhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuryoTinginB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSongaiHokenryoA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSettaiKosaihiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSettaiKosaihiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKokokuSendenhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKokokuSendenhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsusinhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsusinhiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsusinhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRyohiKotsuhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRyohiKotsuhiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRyohiKotsuhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuidoKonetsuhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSuidoKonetsuhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNidukuriUntinC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNidukuriUntinB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNidukuriUntinA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeikokaC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeikokaB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeikokaA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSasihikiKingaku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSasihikiGenkaA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuTanaA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUriageGenkaShoKeiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSiireKingakuB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSiireKingakuA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSiireKingakuC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKishuTanaA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUriageKingakuC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUriageKingakuB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUriageKingakuA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.txtSasihikiKingaku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        Me.btnAffirmation.ExecuteEnterClick = False
        '
        'lblJigyoSyotoku
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Bottom"
        Me.lblJigyoSyotoku.Appearance = appearance1
        Me.lblJigyoSyotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoSyotoku.Location = New System.Drawing.Point(648, 51)
        Me.lblJigyoSyotoku.Name = "lblJigyoSyotoku"
        Me.lblJigyoSyotoku.Size = New System.Drawing.Size(104, 24)
        Me.lblJigyoSyotoku.TabIndex = 76
        Me.lblJigyoSyotoku.Text = "(事業所得用)"
        '
        'lblKazeiTorihikiJ
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiTorihikiJ.Appearance = appearance2
        Me.lblKazeiTorihikiJ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihikiJ.JustifyFull = True
        Me.lblKazeiTorihikiJ.JustifyPaddingLeft = 5
        Me.lblKazeiTorihikiJ.JustifyPaddingRight = 5
        Me.lblKazeiTorihikiJ.Location = New System.Drawing.Point(321, 32)
        Me.lblKazeiTorihikiJ.Name = "lblKazeiTorihikiJ"
        Me.lblKazeiTorihikiJ.Size = New System.Drawing.Size(208, 24)
        Me.lblKazeiTorihikiJ.TabIndex = 73
        Me.lblKazeiTorihikiJ.Text = "課税取引金額計算表"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.GridLabelC2)
        Me.JalnorexPanel2.Controls.Add(Me.GridLabelB2)
        Me.JalnorexPanel2.Controls.Add(Me.GridLabelA2)
        Me.JalnorexPanel2.Controls.Add(Me.GridLabelC1)
        Me.JalnorexPanel2.Controls.Add(Me.GridLabelB1)
        Me.JalnorexPanel2.Controls.Add(Me.GridLabelA1)
        Me.JalnorexPanel2.Controls.Add(Me.lblKamoku)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine2)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(48, 78)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(712, 56)
        Me.JalnorexPanel2.TabIndex = 77
        '
        'GridLabelC2
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Bottom"
        Me.GridLabelC2.Appearance = appearance3
        Me.GridLabelC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridLabelC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridLabelC2.Location = New System.Drawing.Point(572, 26)
        Me.GridLabelC2.Name = "lblC2"
        Me.GridLabelC2.Size = New System.Drawing.Size(104, 24)
        Me.GridLabelC2.TabIndex = 871
        Me.GridLabelC2.Text = "課税取引金額"
        '
        'GridLabelB2
        '
        appearance8.TextVAlignAsString = "Top"
        Me.GridLabelB2.Appearance = appearance8
        Me.GridLabelB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridLabelB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridLabelB2.Location = New System.Drawing.Point(400, 22)
        Me.GridLabelB2.Name = "lblB2"
        Me.GridLabelB2.Size = New System.Drawing.Size(128, 26)
        Me.GridLabelB2.TabIndex = 870
        Me.GridLabelB2.Text = "Ａのうち課税取引にならないもの"
        '
        'GridLabelA2
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Bottom"
        Me.GridLabelA2.Appearance = appearance9
        Me.GridLabelA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridLabelA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridLabelA2.Location = New System.Drawing.Point(243, 26)
        Me.GridLabelA2.Name = "lblA2"
        Me.GridLabelA2.Size = New System.Drawing.Size(104, 24)
        Me.GridLabelA2.TabIndex = 869
        Me.GridLabelA2.Text = "決　算　額"
        '
        'GridLabelC1
        '
        appearance10.BorderColor = System.Drawing.Color.Black
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Top"
        Me.GridLabelC1.Appearance = appearance10
        Me.GridLabelC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridLabelC1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridLabelC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridLabelC1.Location = New System.Drawing.Point(543, 2)
        Me.GridLabelC1.Name = "lblC1"
        Me.GridLabelC1.Size = New System.Drawing.Size(164, 52)
        Me.GridLabelC1.TabIndex = 868
        Me.GridLabelC1.Text = "Ｃ（Ａ－Ｂ）"
        '
        'GridLabelB1
        '
        appearance4.BorderColor = System.Drawing.Color.Black
        appearance4.TextHAlignAsString = "Right"
        appearance4.TextVAlignAsString = "Top"
        Me.GridLabelB1.Appearance = appearance4
        Me.GridLabelB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridLabelB1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridLabelB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridLabelB1.Location = New System.Drawing.Point(380, 2)
        Me.GridLabelB1.Name = "lblB1"
        Me.GridLabelB1.Size = New System.Drawing.Size(164, 52)
        Me.GridLabelB1.TabIndex = 867
        Me.GridLabelB1.Text = "Ｂ"
        '
        'GridLabelA1
        '
        appearance5.BorderColor = System.Drawing.Color.Black
        appearance5.TextHAlignAsString = "Right"
        appearance5.TextVAlignAsString = "Top"
        Me.GridLabelA1.Appearance = appearance5
        Me.GridLabelA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridLabelA1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridLabelA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridLabelA1.Location = New System.Drawing.Point(217, 2)
        Me.GridLabelA1.Name = "lblA1"
        Me.GridLabelA1.Size = New System.Drawing.Size(164, 52)
        Me.GridLabelA1.TabIndex = 866
        Me.GridLabelA1.Text = "Ａ"
        '
        'lblKamoku
        '
        appearance6.BorderColor = System.Drawing.Color.Black
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = appearance6
        Me.lblKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.Location = New System.Drawing.Point(4, 2)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(214, 52)
        Me.lblKamoku.TabIndex = 865
        Me.lblKamoku.Text = "科　　　　目"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(705, 54)
        Me.JalnorexLine2.TabIndex = 837
        Me.JalnorexLine2.TabStop = False
        '
        'pnlKazeiTorihikiJ
        '
        Me.pnlKazeiTorihikiJ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKazeiTorihikiJ.AutoScroll = True
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.RowNumberLabel21)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine80)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblZappi)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine160)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblKishuTana)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine159)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine158)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblSiireKingaku)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblUriageGenkaShoKei)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine154)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblKimatsuTana)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine153)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblSasihikiGenka)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine150)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblSasihikiKingaku1)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.TaxAdjustmentLabel)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine149)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine148)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblNidukuriUntin)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine147)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblSuidoKonetsuhi)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine146)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.TravelTransportCostLabel)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine145)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblTsusinhi)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine143)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblKokokuSendenhi)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine142)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblSettaiKosaihi)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine141)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblSongaiHokenryo)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine140)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblShuzenhi)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine139)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblSyomohinhi)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine138)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.CostAmortizationLabel)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine137)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblFukuriKoseihi)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine136)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblKyuryoTingin)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine99)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblGaityuKotin)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine98)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblRisiWaribikiryo)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine81)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblTidaiYatin)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblKasidaoraekin)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamokuName6)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamokuName5)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine77)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine76)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamokuName4)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamokuName3)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamokuName2)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine64)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine55)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine54)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamokuName1)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine53)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblHi)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.lblKei)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku6C)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine31)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku6B)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine37)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku6A)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine38)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKyuryoTinginC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine28)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSongaiHokenryoB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine10)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtSettaiKosaihiB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine22)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKokokuSendenhiB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine24)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine14)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine15)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine19)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine21)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine39)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKeihiTotalC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine133)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKeihiTotalB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine134)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKeihiTotalA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine135)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtZappiC)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine127)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtZappiB)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine128)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtZappiA)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine129)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku5C)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.JalnorexLine130)
        Me.pnlKazeiTorihikiJ.Controls.Add(Me.txtKamoku5B)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
    End Sub

End Class
