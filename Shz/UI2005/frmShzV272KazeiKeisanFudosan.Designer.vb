Partial Public Class frmShzV272KazeiKeisanFudosan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1000 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2000 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3000 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4000 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5000 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlKazeiTorihikiN = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblFudosanKazei15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine151 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine155 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine152 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine156 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei15A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine157 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblSasihikiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine161 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblSonotakeihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKyuryoTingin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblTidaiYatin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKariirekinRisi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.DepreciationLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShuzenhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblSongaiHokenryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.TaxesAndDuesLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKenrikin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKosinryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTintairyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFudosanKazeiName12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblShunyuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFudosanKazeiName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei14C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine133 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei14B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine134 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei14A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine135 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei10C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei10B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei10A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine100 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei8B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine102 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei8A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine103 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei6B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine85 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei6A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine88 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei7C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine86 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei7A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine87 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHitsuyoKeihi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHitsuyoKeihi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHitsuyoKeihi4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHitsuyoKeihi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFudosanKazei13C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei13B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei13A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei12C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei12B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei12A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei11C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei11B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei11A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei9B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei9A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtFudosanKazei5C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei5B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei5A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKeihiTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RealEstateTaxRowNo12Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHitsuyoKeihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFudosanKazei4C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei4B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei4A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFudosanKazei1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblYenC = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYenB = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYenA = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFudosanKazei1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShunyuTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlHeader = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKazeiTorihikiKingakuC2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiTorihikiB2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKetusanGakuA2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiTorihikiKingakuC1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiTorihikiB1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKetusanGakuA1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblFudosanSyotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiTorihikiF = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.pnlKazeiTorihikiN.SuspendLayout()
        CType(Me.txtFudosanKazei15A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazeiName12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazeiName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei14C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei14B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei14A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei10C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei10B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei10A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei8B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei8A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei6B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei6A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei7C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei7A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei13C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei13B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei13A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei12C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei12B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei12A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei11C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei11B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei11A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei9B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei9A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei4C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei4B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFudosanKazei1A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 1
        '
        'pnlKazeiTorihikiN
        '
        Me.pnlKazeiTorihikiN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKazeiTorihikiN.AutoScroll = True
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei15No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine151)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine155)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine152)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine156)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei15A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine157)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblSasihikiKingaku)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine161)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine12)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblSonotakeihi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine27)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKyuryoTingin)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine25)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblTidaiYatin)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine24)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKariirekinRisi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine23)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.DepreciationLabel)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine22)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblShuzenhi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine20)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblSongaiHokenryo)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.TaxesAndDuesLabel)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine18)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKenrikin)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKosinryo)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblTintairyo)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazeiName12)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine16)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblShunyuKingaku)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazeiName3)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine14)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei14C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine133)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei14B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine134)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei14A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine135)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei10C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine8)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei10B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine9)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei10A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine26)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine5)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine6)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine100)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine101)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei8B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine102)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei8A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine103)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei6B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine10)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine84)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine85)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei6A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine83)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine88)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine89)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei7C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine86)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei7A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine87)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblHitsuyoKeihi2)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblHitsuyoKeihi1)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblHitsuyoKeihi4)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblHitsuyoKeihi3)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei13C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine69)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei13B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine70)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei13A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine71)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei12C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine66)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei12B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine67)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei12A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine68)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei11C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine65)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei11B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine64)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei11A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine63)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei9B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei9A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine61)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine62)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei5C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei5B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei5A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine59)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine58)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine57)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblKeihiTotal)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei14No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei13No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.RealEstateTaxRowNo12Label)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei11No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei10No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei9No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei8No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblHitsuyoKeihi)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei4C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei4B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei4A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei3B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei3C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei2B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei3A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei2C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei2A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei1C)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei1B)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtFudosanKazei1A)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine21)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine19)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine17)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine15)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine13)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine7)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine4)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine3)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine1)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblYenC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblYenB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblYenA)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei7No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei6No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei5No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei4No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei3No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei2No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblFudosanKazei1No)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblShunyuTotal)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine11)
        Me.pnlKazeiTorihikiN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKazeiTorihikiN.Location = New System.Drawing.Point(48, 132)
        Me.pnlKazeiTorihikiN.Name = "pnlKazeiTorihikiN"
        Me.pnlKazeiTorihikiN.Size = New System.Drawing.Size(728, 382)
        Me.pnlKazeiTorihikiN.TabIndex = 0
        '
        'lblFudosanKazei15No
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFudosanKazei15No.Appearance = Appearance1
        Me.lblFudosanKazei15No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFudosanKazei15No.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFudosanKazei15No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFudosanKazei15No.Location = New System.Drawing.Point(184, 547)
        Me.lblFudosanKazei15No.Name = "lblFudosanKazei15No"
        Me.lblFudosanKazei15No.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFudosanKazei15No.Size = New System.Drawing.Size(34, 52)
        Me.lblFudosanKazei15No.TabIndex = 1259
        Me.lblFudosanKazei15No.Text = "⑮"
        '
        'JalnorexLine151
        '
        Me.JalnorexLine151.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine151.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine151.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine151.Location = New System.Drawing.Point(544, 550)
        Me.JalnorexLine151.Name = "JalnorexLine151"
        Me.JalnorexLine151.Size = New System.Drawing.Size(160, 46)
        Me.JalnorexLine151.TabIndex = 1258
        Me.JalnorexLine151.TabStop = False
        '
        'JalnorexLine155
        '
        Me.JalnorexLine155.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine155.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine155.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRight
        Me.JalnorexLine155.Location = New System.Drawing.Point(543, 547)
        Me.JalnorexLine155.Name = "JalnorexLine155"
        Me.JalnorexLine155.Size = New System.Drawing.Size(164, 52)
        Me.JalnorexLine155.TabIndex = 1256
        Me.JalnorexLine155.TabStop = False
        '
        'JalnorexLine152
        '
        Me.JalnorexLine152.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine152.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine152.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.T
        Me.JalnorexLine152.Location = New System.Drawing.Point(382, 550)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(160, 46)
        Me.JalnorexLine152.TabIndex = 1257
        Me.JalnorexLine152.TabStop = False
        '
        'JalnorexLine156
        '
        Me.JalnorexLine156.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine156.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine156.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRight
        Me.JalnorexLine156.Location = New System.Drawing.Point(380, 547)
        Me.JalnorexLine156.Name = "JalnorexLine156"
        Me.JalnorexLine156.Size = New System.Drawing.Size(164, 52)
        Me.JalnorexLine156.TabIndex = 1255
        Me.JalnorexLine156.TabStop = False
        '
        'txtFudosanKazei15A
        '
        Me.txtFudosanKazei15A.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei15A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFudosanKazei15A.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFudosanKazei15A.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFudosanKazei15A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei15A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei15A.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFudosanKazei15A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFudosanKazei15A.Location = New System.Drawing.Point(219, 563)
        Me.txtFudosanKazei15A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFudosanKazei15A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFudosanKazei15A.Name = "txtFudosanKazei15A"
        Me.txtFudosanKazei15A.ReadOnly = True
        Me.txtFudosanKazei15A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectNext, GrapeCity.Win.Input.KeyActions.SelectNext, GrapeCity.Win.Input.KeyActions.SelectNext, GrapeCity.Win.Input.KeyActions.SelectNext, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtFudosanKazei15A.Size = New System.Drawing.Size(160, 21)
        Me.txtFudosanKazei15A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFudosanKazei15A.TabIndex = 41
        Me.txtFudosanKazei15A.TabStop = False
        Me.txtFudosanKazei15A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtFudosanKazei15A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFudosanKazei15A.Value = Nothing
        '
        'JalnorexLine157
        '
        Me.JalnorexLine157.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine157.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRight
        Me.JalnorexLine157.Location = New System.Drawing.Point(217, 547)
        Me.JalnorexLine157.Name = "JalnorexLine157"
        Me.JalnorexLine157.Size = New System.Drawing.Size(164, 52)
        Me.JalnorexLine157.TabIndex = 1254
        Me.JalnorexLine157.TabStop = False
        '
        'lblSasihikiKingaku
        '
        Appearance1000.TextHAlignAsString = "Center"
        Appearance1000.TextVAlignAsString = "Middle"
        Me.lblSasihikiKingaku.Appearance = Appearance1000
        Me.lblSasihikiKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSasihikiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSasihikiKingaku.JustifyFull = True
        Me.lblSasihikiKingaku.Location = New System.Drawing.Point(11, 561)
        Me.lblSasihikiKingaku.Name = "lblSasihikiKingaku"
        Me.lblSasihikiKingaku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSasihikiKingaku.Size = New System.Drawing.Size(166, 26)
        Me.lblSasihikiKingaku.TabIndex = 1253
        Me.lblSasihikiKingaku.Text = "差　 引　金　 額"
        '
        'JalnorexLine161
        '
        Me.JalnorexLine161.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine161.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine161.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.LeftRight
        Me.JalnorexLine161.LineWidth = 2
        Me.JalnorexLine161.Location = New System.Drawing.Point(3, 546)
        Me.JalnorexLine161.Name = "JalnorexLine161"
        Me.JalnorexLine161.Size = New System.Drawing.Size(705, 54)
        Me.JalnorexLine161.TabIndex = 1252
        Me.JalnorexLine161.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine12.Location = New System.Drawing.Point(35, 156)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine12.TabIndex = 1250
        Me.JalnorexLine12.TabStop = False
        '
        'lblSonotakeihi
        '
        Appearance2000.BorderColor = System.Drawing.Color.Black
        Appearance2000.TextHAlignAsString = "Center"
        Appearance2000.TextVAlignAsString = "Middle"
        Me.lblSonotakeihi.Appearance = Appearance2000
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
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine27.Location = New System.Drawing.Point(35, 390)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine27.TabIndex = 1249
        Me.JalnorexLine27.TabStop = False
        '
        'lblKyuryoTingin
        '
        Appearance3000.BorderColor = System.Drawing.Color.Black
        Appearance3000.TextHAlignAsString = "Center"
        Appearance3000.TextVAlignAsString = "Middle"
        Me.lblKyuryoTingin.Appearance = Appearance3000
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
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine25.Location = New System.Drawing.Point(35, 351)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine25.TabIndex = 1248
        Me.JalnorexLine25.TabStop = False
        '
        'lblTidaiYatin
        '
        Appearance4000.BorderColor = System.Drawing.Color.Black
        Appearance4000.TextHAlignAsString = "Center"
        Appearance4000.TextVAlignAsString = "Middle"
        Me.lblTidaiYatin.Appearance = Appearance4000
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
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B
        Me.JalnorexLine24.Location = New System.Drawing.Point(35, 312)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(149, 1)
        Me.JalnorexLine24.TabIndex = 1247
        Me.JalnorexLine24.TabStop = False
        '
        'lblKariirekinRisi
        '
        Appearance5000.BorderColor = System.Drawing.Color.Black
        Appearance5000.TextHAlignAsString = "Center"
        Appearance5000.TextVAlignAsString = "Middle"
        Me.lblKariirekinRisi.Appearance = Appearance5000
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
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.B
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
