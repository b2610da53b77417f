Partial Class frmShzFuhyo5
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexPanel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKomoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexPanel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtSentaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtUriagetaikaShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblNo18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKeisansikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtShiireritsu2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtShiireritsu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.JalnorexTransparentLabel6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexTransparentLabel5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexTransparentLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblJigyoshaCase17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoshaCase1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTokureiKeisanTekiyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTokureiKeisanTekiyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriagedakaSyohizeiKeisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txt5shuJigyoWariai = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt4shuJigyoWariai = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt3shuJigyoWariai = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2shuJigyoWariai = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt1shuJigyoWariai = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt1shuJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txt2shuJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txt3shuJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txt4shuJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txt5shuJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txt1shuJigyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txt2shuJigyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txt3shuJigyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txt2Shurui75Over10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2Shurui75Over9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2Shurui75Over8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2Shurui75Over7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2Shurui75Over6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2Shurui75Over5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2Shurui75Over4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2Shurui75Over3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2Shurui75Over2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt2Shurui75Over1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txt1Shurui75Over = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtlGensokukeisanTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexTransparentLabel11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexTransparentLabel10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexTransparentLabel9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexTransparentLabel8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexTransparentLabel7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexTransparentLabel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexTransparentLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexTransparentLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
        Me.lblNo29_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansikiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoSiirezeigaku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl1Shurui75Over3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl1Shurui75Over2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl1Shurui75Over1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGensokukeisanTekiyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGensokukeisanTekiyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoSiirezeigaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoSiirezeigaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblJigyoKubnbetuUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUriageWariai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblUriagedakaShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKeisansiki10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansiki9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansiki8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansiki7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansiki6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansiki5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansiki4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansiki3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansiki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKeisansiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2Shurui75Over2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblSanshutsugaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lbl5shuJigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl4shuJigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl3shuJigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl2shuJigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lbl1shuJigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTani = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txt5shuJigyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txt4shuJigyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKasidaoreKaishuShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtJigyoKubnbetuGokeigaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtJigyoKbnbetuGokeigaku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKojoTaishoSiirezeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKojoTaisyoSiireShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKazeiHyojunShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblNo26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKojoTaishoSiireKeisansikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblJigyoKbnbetuGokeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblUriagetaikaShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKasidaoreKaishuShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiHyojunShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblNo25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKojoTaisyoSiireShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New System.Windows.Forms.Label
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexPanel2.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.txtSentaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUriagetaikaShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeisansikiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireritsu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiireritsu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5shuJigyoWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4shuJigyoWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3shuJigyoWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2shuJigyoWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1shuJigyoWariai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1shuJigyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2shuJigyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3shuJigyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4shuJigyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5shuJigyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1shuJigyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2shuJigyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3shuJigyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2Shurui75Over1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1Shurui75Over, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtlGensokukeisanTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5shuJigyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4shuJigyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasidaoreKaishuShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKubnbetuGokeigaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoKbnbetuGokeigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoSiirezeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaisyoSiireShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiHyojunShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 29
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(336, 16)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "付表５　控除対象仕入税額の計算表"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine44)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine21)
        Me.JalnorexPanel2.Controls.Add(Me.lblKingaku)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine1)
        Me.JalnorexPanel2.Controls.Add(Me.lblKomoku)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(16, 40)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(737, 40)
        Me.JalnorexPanel2.TabIndex = 63
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLine44.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X横線
        Me.JalnorexLine44.LineWidth = 2
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 38)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(738, 2)
        Me.JalnorexLine44.TabIndex = 595
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.X横線
        Me.JalnorexLine21.Location = New System.Drawing.Point(1, 40)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(735, 1)
        Me.JalnorexLine21.TabIndex = 534
        Me.JalnorexLine21.TabStop = False
        '
        'lblKingaku
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance1
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 30
        Me.lblKingaku.JustifyPaddingRight = 30
        Me.lblKingaku.Location = New System.Drawing.Point(535, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(202, 40)
        Me.lblKingaku.TabIndex = 1
        Me.lblKingaku.Text = "金額"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Y縦線
        Me.JalnorexLine1.Location = New System.Drawing.Point(40, -150)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(41, 118)
        Me.JalnorexLine1.TabIndex = 594
        Me.JalnorexLine1.TabStop = False
        '
        'lblKomoku
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKomoku.Appearance = Appearance2
        Me.lblKomoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.lblKomoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomoku.JustifyFull = True
        Me.lblKomoku.JustifyPaddingLeft = 100
        Me.lblKomoku.JustifyPaddingRight = 100
        Me.lblKomoku.Location = New System.Drawing.Point(0, 0)
        Me.lblKomoku.Name = "lblKomoku"
        Me.lblKomoku.Size = New System.Drawing.Size(536, 40)
        Me.lblKomoku.TabIndex = 0
        Me.lblKomoku.Text = "項目"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexPanel1.AutoScroll = True
        Me.JalnorexPanel1.Controls.Add(Me.txtSentaku)
        Me.JalnorexPanel1.Controls.Add(Me.txtUriagetaikaShohizeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo18)
        Me.JalnorexPanel1.Controls.Add(Me.txtKeisansikiSelect)
        Me.JalnorexPanel1.Controls.Add(Me.txtShiireritsu2)
        Me.JalnorexPanel1.Controls.Add(Me.txtShiireritsu1)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel6)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel5)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel2)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase17)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase16)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase15)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase14)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase13)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase12)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase11)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase10)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase9)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase8)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase7)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase6)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase5)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase4)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase3)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase2)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoshaCase1)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo11)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo10)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo9)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo8)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo7)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo6)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo5)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo4)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo3)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo2)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine3)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokureiKeisanTekiyo1)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over1)
        Me.JalnorexPanel1.Controls.Add(Me.lblKazeiUriagedakaSyohizeiKeisan)
        Me.JalnorexPanel1.Controls.Add(Me.txt5shuJigyoWariai)
        Me.JalnorexPanel1.Controls.Add(Me.txt4shuJigyoWariai)
        Me.JalnorexPanel1.Controls.Add(Me.txt3shuJigyoWariai)
        Me.JalnorexPanel1.Controls.Add(Me.txt2shuJigyoWariai)
        Me.JalnorexPanel1.Controls.Add(Me.txt1shuJigyoWariai)
        Me.JalnorexPanel1.Controls.Add(Me.txt1shuJigyo1)
        Me.JalnorexPanel1.Controls.Add(Me.txt2shuJigyo1)
        Me.JalnorexPanel1.Controls.Add(Me.txt3shuJigyo1)
        Me.JalnorexPanel1.Controls.Add(Me.txt4shuJigyo1)
        Me.JalnorexPanel1.Controls.Add(Me.txt5shuJigyo1)
        Me.JalnorexPanel1.Controls.Add(Me.txt1shuJigyo2)
        Me.JalnorexPanel1.Controls.Add(Me.txt2shuJigyo2)
        Me.JalnorexPanel1.Controls.Add(Me.txt3shuJigyo2)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over10)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over9)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over8)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over7)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over6)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over5)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over4)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over3)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over2)
        Me.JalnorexPanel1.Controls.Add(Me.txt2Shurui75Over1)
        Me.JalnorexPanel1.Controls.Add(Me.txt1Shurui75Over)
        Me.JalnorexPanel1.Controls.Add(Me.txtlGensokukeisanTekiyo)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel11)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel10)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel9)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel8)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel7)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel4)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel3)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexTransparentLabel1)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo29_2)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansikiSelect)
        Me.JalnorexPanel1.Controls.Add(Me.lblKojoTaishoSiirezeigaku3)
        Me.JalnorexPanel1.Controls.Add(Me.lbl1Shurui75Over3)
        Me.JalnorexPanel1.Controls.Add(Me.lbl1Shurui75Over2)
        Me.JalnorexPanel1.Controls.Add(Me.lbl1Shurui75Over1)
        Me.JalnorexPanel1.Controls.Add(Me.lblGensokukeisanTekiyo2)
        Me.JalnorexPanel1.Controls.Add(Me.lblGensokukeisanTekiyo1)
        Me.JalnorexPanel1.Controls.Add(Me.lblKojoTaishoSiirezeigaku2)
        Me.JalnorexPanel1.Controls.Add(Me.lblKojoTaishoSiirezeigaku1)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine34)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine9)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoKubnbetuUriagedaka)
        Me.JalnorexPanel1.Controls.Add(Me.lblUriageWariai)
        Me.JalnorexPanel1.Controls.Add(Me.lblUriagedakaShohizeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo30)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine33)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo29)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine32)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo28)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine26)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo27)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine25)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki10)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki9)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki8)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki7)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki6)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki5)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki4)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki3)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki2)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over11)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over10)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over9)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over8)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over7)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over6)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over5)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over4)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over3)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeisansiki1)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2Shurui75Over2)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine24)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine19)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine17)
        Me.JalnorexPanel1.Controls.Add(Me.lblSanshutsugaku)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo17)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo16)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo15)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo14)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo13)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo12)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine49)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine48)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine47)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine46)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine43)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine42)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine41)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine40)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine39)
        Me.JalnorexPanel1.Controls.Add(Me.lbl5shuJigyo)
        Me.JalnorexPanel1.Controls.Add(Me.lbl4shuJigyo)
        Me.JalnorexPanel1.Controls.Add(Me.lbl3shuJigyo)
        Me.JalnorexPanel1.Controls.Add(Me.lbl2shuJigyo)
        Me.JalnorexPanel1.Controls.Add(Me.lbl1shuJigyo)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo22)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo23)
        Me.JalnorexPanel1.Controls.Add(Me.lblTani)
        Me.JalnorexPanel1.Controls.Add(Me.txt5shuJigyo2)
        Me.JalnorexPanel1.Controls.Add(Me.txt4shuJigyo2)
        Me.JalnorexPanel1.Controls.Add(Me.txtKasidaoreKaishuShohizeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.txtJigyoKubnbetuGokeigaku1)
        Me.JalnorexPanel1.Controls.Add(Me.txtJigyoKbnbetuGokeigaku2)
        Me.JalnorexPanel1.Controls.Add(Me.txtKojoTaishoSiirezeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.txtKojoTaisyoSiireShohizeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.txtKazeiHyojunShohizeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo26)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine31)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine30)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo24)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine29)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine28)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine27)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo21)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine23)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo20)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine22)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo19)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine20)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine18)
        Me.JalnorexPanel1.Controls.Add(Me.lblKojoTaishoSiireKeisansikiKbn)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo11)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine16)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo10)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine15)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo9)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine14)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo8)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine13)
        Me.JalnorexPanel1.Controls.Add(Me.lblJigyoKbnbetuGokeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.lblKbn)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine11)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo7)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine10)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo6)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo5)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine8)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo4)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo3)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo2)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine7)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine5)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine4)
        Me.JalnorexPanel1.Controls.Add(Me.lblUriagetaikaShohizeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.lblKasidaoreKaishuShohizeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.lblKazeiHyojunShohizeigaku)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo1)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine6)
        Me.JalnorexPanel1.Controls.Add(Me.lblNo25)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine12)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine45)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine38)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine2)
        Me.JalnorexPanel1.Controls.Add(Me.lblKojoTaisyoSiireShohizeigaku)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(16, 80)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(757, 432)
        Me.JalnorexPanel1.TabIndex = 28
        '
        'txtSentaku
        '
        Me.txtSentaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSentaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSentaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSentaku.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtSentaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtSentaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSentaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSentaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtSentaku.Location = New System.Drawing.Point(448, 893)
        Me.txtSentaku.MaxValue = New Decimal(New Integer() {29, 0, 0, 0})
        Me.txtSentaku.MinValue = New Decimal(New Integer() {18, 0, 0, 0})
        Me.txtSentaku.Name = "txtSentaku"
        Me.txtSentaku.ReadOnly = True
        Me.txtSentaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtSentaku.Size = New System.Drawing.Size(50, 20)
        Me.txtSentaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSentaku.TabIndex = 36
        Me.txtSentaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSentaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSentaku.Value = Nothing
        '
        'txtUriagetaikaShohizeigaku
        '
        Me.txtUriagetaikaShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriagetaikaShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtUriagetaikaShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriagetaikaShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtUriagetaikaShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriagetaikaShohizeigaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtUriagetaikaShohizeigaku.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtUriagetaikaShohizeigaku.Location = New System.Drawing.Point(568, 87)
        Me.txtUriagetaikaShohizeigaku.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
