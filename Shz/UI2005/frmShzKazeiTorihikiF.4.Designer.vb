Partial Class frmShzKazeiTorihikiF
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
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
        Me.lblFudosanSyotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiTorihikiF = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexPanel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblA2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblA1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlKazeiTorihikiN = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblSonotakeihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKyuryoTingin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTidaiYatin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKariirekinRisi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblGenkasyokyakuhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShuzenhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblSongaiHokenryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSozeikoka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKenrikin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKosinryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTintairyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKamokuName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShunyuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKamokuName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtHitsuyoKeihiTotalC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine133 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtHitsuyoKeihiTotalB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine134 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtHitsuyoKeihiTotalA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine135 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTidaiYatinC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTidaiYatinB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTidaiYatinA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine100 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtGenkasyokyakuhiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine102 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtGenkasyokyakuhiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine103 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSongaiHokenryoB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine85 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSongaiHokenryoA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine88 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtShuzenhiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine86 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtShuzenhiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine87 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHitsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtSonotakeihiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSonotakeihiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSonotakeihiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKyuryoTinginC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKyuryoTinginB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKyuryoTinginA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKariirekinRisiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKariirekinRisiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSozeikokaC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSozeikokaB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSozeikokaA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKeihiTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHitsuyoKeihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtShunyuTotalC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShunyuTotalB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShunyuTotalA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKamoku1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKamoku1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKosinryoB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKamoku1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKosinryoC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKosinryoA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtTintairyoC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtTintairyoB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtTintairyoA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblEnC = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEnB = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEnA = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ItemNumberLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShunyuTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexPanel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.ItemNumberLabel15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine151 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine155 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine152 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine156 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSasihikiKingaku2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine157 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblSasihikiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine161 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New System.Windows.Forms.Label()
        Me.JalnorexPanel2.SuspendLayout()
        Me.pnlKazeiTorihikiN.SuspendLayout()
        CType(Me.txtKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoKeihiTotalC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoKeihiTotalB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHitsuyoKeihiTotalA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTidaiYatinC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTidaiYatinB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTidaiYatinA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenkasyokyakuhiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenkasyokyakuhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSongaiHokenryoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSongaiHokenryoA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuzenhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuzenhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotakeihiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotakeihiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotakeihiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuryoTinginC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuryoTinginB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKyuryoTinginA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariirekinRisiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariirekinRisiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeikokaC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeikokaB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeikokaA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuTotalC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuTotalB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuTotalA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKosinryoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKosinryoC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKosinryoA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTintairyoC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTintairyoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTintairyoA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.txtSasihikiKingaku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 27
        '
        'lblFudosanSyotoku
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblFudosanSyotoku.Appearance = Appearance1
        Me.lblFudosanSyotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanSyotoku.Location = New System.Drawing.Point(632, 51)
        Me.lblFudosanSyotoku.Name = "lblFudosanSyotoku"
        Me.lblFudosanSyotoku.Size = New System.Drawing.Size(120, 24)
        Me.lblFudosanSyotoku.TabIndex = 80
        Me.lblFudosanSyotoku.Text = "(不動産所得用)"
        '
        'lblKazeiTorihikiF
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiTorihikiF.Appearance = Appearance2
        Me.lblKazeiTorihikiF.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihikiF.JustifyFull = True
        Me.lblKazeiTorihikiF.JustifyPaddingLeft = 5
        Me.lblKazeiTorihikiF.JustifyPaddingRight = 5
        Me.lblKazeiTorihikiF.Location = New System.Drawing.Point(321, 32)
        Me.lblKazeiTorihikiF.Name = "lblKazeiTorihikiF"
        Me.lblKazeiTorihikiF.Size = New System.Drawing.Size(208, 24)
        Me.lblKazeiTorihikiF.TabIndex = 77
        Me.lblKazeiTorihikiF.Text = "課税取引金額計算表"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.lblC2)
        Me.JalnorexPanel2.Controls.Add(Me.lblB2)
        Me.JalnorexPanel2.Controls.Add(Me.lblA2)
        Me.JalnorexPanel2.Controls.Add(Me.lblC1)
        Me.JalnorexPanel2.Controls.Add(Me.lblB1)
        Me.JalnorexPanel2.Controls.Add(Me.lblA1)
        Me.JalnorexPanel2.Controls.Add(Me.lblKamoku)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine2)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(48, 78)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(712, 55)
        Me.JalnorexPanel2.TabIndex = 81
        '
        'lblC2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblC2.Appearance = Appearance3
        Me.lblC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblC2.Location = New System.Drawing.Point(572, 26)
        Me.lblC2.Name = "lblC2"
        Me.lblC2.Size = New System.Drawing.Size(104, 24)
        Me.lblC2.TabIndex = 871
        Me.lblC2.Text = "課税取引金額"
        '
        'lblB2
        '
        Appearance4.TextVAlignAsString = "Top"
        Me.lblB2.Appearance = Appearance4
        Me.lblB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB2.Location = New System.Drawing.Point(400, 22)
        Me.lblB2.Name = "lblB2"
        Me.lblB2.Size = New System.Drawing.Size(128, 26)
        Me.lblB2.TabIndex = 870
        Me.lblB2.Text = "Ａのうち課税取引にならないもの"
        '
        'lblA2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblA2.Appearance = Appearance5
        Me.lblA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblA2.Location = New System.Drawing.Point(243, 26)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(104, 24)
        Me.lblA2.TabIndex = 869
        Me.lblA2.Text = "決　算　額"
        '
        'lblC1
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Top"
        Me.lblC1.Appearance = Appearance6
        Me.lblC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblC1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblC1.Location = New System.Drawing.Point(543, 3)
        Me.lblC1.Name = "lblC1"
        Me.lblC1.Size = New System.Drawing.Size(164, 50)
        Me.lblC1.TabIndex = 868
        Me.lblC1.Text = "Ｃ（Ａ－Ｂ）"
        '
        'lblB1
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblB1.Appearance = Appearance7
        Me.lblB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblB1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB1.Location = New System.Drawing.Point(380, 3)
        Me.lblB1.Name = "lblB1"
        Me.lblB1.Size = New System.Drawing.Size(164, 50)
        Me.lblB1.TabIndex = 867
        Me.lblB1.Text = "Ｂ"
        '
        'lblA1
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Top"
        Me.lblA1.Appearance = Appearance8
        Me.lblA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblA1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblA1.Location = New System.Drawing.Point(217, 3)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(164, 50)
        Me.lblA1.TabIndex = 866
        Me.lblA1.Text = "Ａ"
        '
        'lblKamoku
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = Appearance9
        Me.lblKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.Location = New System.Drawing.Point(4, 3)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(214, 50)
        Me.lblKamoku.TabIndex = 865
        Me.lblKamoku.Text = "科　　　　目"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.LightGray
        Me.JalnorexLine2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BorderLine2000_LT
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(705, 52)
        Me.JalnorexLine2.TabIndex = 837
        Me.JalnorexLine2.TabStop = False
        '
        'pnlKazeiTorihikiN
        '
        Me.pnlKazeiTorihikiN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKazeiTorihikiN.AutoScroll = True
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine12)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblSonotakeihi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine27)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKyuryoTingin)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine25)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblTidaiYatin)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine24)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKariirekinRisi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine23)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblGenkasyokyakuhi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine22)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblShuzenhi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine20)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblSongaiHokenryo)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblSozeikoka)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine18)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKenrikin)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKosinryo)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblTintairyo)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKamokuName2)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine16)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblShunyuKingaku)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKamokuName1)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine14)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtHitsuyoKeihiTotalC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine133)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtHitsuyoKeihiTotalB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine134)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtHitsuyoKeihiTotalA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine135)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtTidaiYatinC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine8)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtTidaiYatinB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine9)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtTidaiYatinA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine26)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine5)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine6)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine100)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine101)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtGenkasyokyakuhiB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine102)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtGenkasyokyakuhiA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine103)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtSongaiHokenryoB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine10)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine84)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine85)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtSongaiHokenryoA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine83)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine88)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine89)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtShuzenhiC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine86)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtShuzenhiA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine87)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblYo)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblHitsu)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblHi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKei)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtSonotakeihiC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine69)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtSonotakeihiB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine70)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtSonotakeihiA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine71)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKamoku2C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine66)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKamoku2B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine67)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKamoku2A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine68)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKyuryoTinginC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine65)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKyuryoTinginB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine64)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKyuryoTinginA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine63)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKariirekinRisiB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKariirekinRisiA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine61)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine62)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtSozeikokaC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtSozeikokaB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtSozeikokaA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine59)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine58)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine57)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKeihiTotal)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel14)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel13)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel12)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel11)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel10)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel9)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel8)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblHitsuyoKeihi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtShunyuTotalC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtShunyuTotalB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtShunyuTotalA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKamoku1B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKamoku1C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKosinryoB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKamoku1A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKosinryoC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtKosinryoA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtTintairyoC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtTintairyoB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtTintairyoA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine21)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine19)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine17)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine15)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine13)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine7)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine4)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine3)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine1)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblEnC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblEnB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblEnA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel7)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel6)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel5)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel4)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel3)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel2)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.ItemNumberLabel1)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblShunyuTotal)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine11)
        Me.pnlKazeiTorihikiN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKazeiTorihikiN.Location = New System.Drawing.Point(48, 132)
        Me.pnlKazeiTorihikiN.Name = "pnlKazeiTorihikiN"
        Me.pnlKazeiTorihikiN.Size = New System.Drawing.Size(728, 328)
        Me.pnlKazeiTorihikiN.TabIndex = 1
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BorderLine180_GL
        Me.JalnorexLine12.Location = New System.Drawing.Point(35, 156)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine12.TabIndex = 1250
        Me.JalnorexLine12.TabStop = False
        '
        'lblSonotakeihi
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblSonotakeihi.Appearance = Appearance10
        Me.lblSonotakeihi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotakeihi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSonotakeihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotakeihi.JustifyFull = True
        Me.lblSonotakeihi.Location = New System.Drawing.Point(44, 479)
        Me.lblSonotakeihi.Name = "lblSonotakeihi"
        Me.lblSonotakeihi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSonotakeihi.Size = New System.Drawing.Size(133, 20)
        Me.lblSonotakeihi.TabIndex = 959
        Me.lblSonotakeihi.Text = "その他の経費"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BorderLine180_GL
        Me.JalnorexLine27.Location = New System.Drawing.Point(35, 390)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine27.TabIndex = 1249
        Me.JalnorexLine27.TabStop = False
        '
        'lblKyuryoTingin
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKyuryoTingin.Appearance = Appearance11
        Me.lblKyuryoTingin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKyuryoTingin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKyuryoTingin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuryoTingin.JustifyFull = True
        Me.lblKyuryoTingin.Location = New System.Drawing.Point(44, 401)
        Me.lblKyuryoTingin.Name = "lblKyuryoTingin"
        Me.lblKyuryoTingin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKyuryoTingin.Size = New System.Drawing.Size(133, 20)
        Me.lblKyuryoTingin.TabIndex = 1200
        Me.lblKyuryoTingin.Text = "給　料　賃　金"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BorderLine180_GL
        Me.JalnorexLine25.Location = New System.Drawing.Point(35, 351)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine25.TabIndex = 1248
        Me.JalnorexLine25.TabStop = False
        '
        'lblTidaiYatin
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTidaiYatin.Appearance = Appearance12
        Me.lblTidaiYatin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTidaiYatin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTidaiYatin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTidaiYatin.JustifyFull = True
        Me.lblTidaiYatin.Location = New System.Drawing.Point(44, 362)
        Me.lblTidaiYatin.Name = "lblTidaiYatin"
        Me.lblTidaiYatin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTidaiYatin.Size = New System.Drawing.Size(133, 20)
        Me.lblTidaiYatin.TabIndex = 1199
        Me.lblTidaiYatin.Text = "地　代　家　賃"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BorderLine180_GL
        Me.JalnorexLine24.Location = New System.Drawing.Point(35, 312)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine24.TabIndex = 1247
        Me.JalnorexLine24.TabStop = False
        '
        'lblKariirekinRisi
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKariirekinRisi.Appearance = Appearance13
        Me.lblKariirekinRisi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKariirekinRisi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariirekinRisi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariirekinRisi.JustifyFull = True
        Me.lblKariirekinRisi.Location = New System.Drawing.Point(44, 323)
        Me.lblKariirekinRisi.Name = "lblKariirekinRisi"
        Me.lblKariirekinRisi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKariirekinRisi.Size = New System.Drawing.Size(133, 20)
        Me.lblKariirekinRisi.TabIndex = 943
        Me.lblKariirekinRisi.Text = "借 入 金 利 子"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.BorderLine180_GL
        Me.JalnorexLine23.Location = New System.Drawing.Point(35, 273)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine23.TabIndex = 1246
        Me.JalnorexLine23.TabStop = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
