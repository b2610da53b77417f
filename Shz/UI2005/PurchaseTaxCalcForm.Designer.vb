Partial Class frmShz10PerT05x03x
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerT05x03x))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.pnlInput4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKingaku20x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku20x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku20x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku19x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku19x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku19x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku19No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku19Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku20No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZenjigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblCaution2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtKingaku14_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku12_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku12_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKingaku17x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku11_2Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku11_1Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku13_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku18No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku16_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku16_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku15_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku15_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku11_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku16x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku11_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku16x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine75 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblZeiritsu78x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsu624x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsu78x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsu624x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku17No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku16No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku15No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku14No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku13No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku12No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOroshiKouriIgai2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOroshiKouriIgai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine76 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine74 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine73 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku17x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToTaishoKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultDateTimeEditor2()
        Me.txtFromTaishoKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultDateTimeEditor2()
        Me.lblTaishoKikan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.lblName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiKikan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTaishoKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlInput2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKazeiUriageRate3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate3_2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageRate3_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeiUriageRate3_2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate3_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKazeiUriageRate3_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKazeiUriageRate3_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku8_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku8_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku7_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKingaku7_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKingaku7Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku6_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku6_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku5_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku5_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku4_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku4_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku4_2Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku4_1Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku10Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku9Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsu78 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsu624 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOroshiKouri = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku8x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku7x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtJigyoName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtJigyoName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtKingaku2_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku2_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku1_2Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKingaku1_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKingaku1_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKazeiUriageRate3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblJigyokbnCalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine107 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKingaku1_1Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku2No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblJigyoName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate3_1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiUriageRate3_2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblCaution1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblCaution1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTitle3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShiireKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlInput4.SuspendLayout()
        CType(Me.txtKingaku19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBase.SuspendLayout()
        Me.pnlInput3.SuspendLayout()
        CType(Me.txtKingaku14_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku12_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku12_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku13_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku16_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku16_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku15_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku15_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku11_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku11_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput2.SuspendLayout()
        CType(Me.txtKazeiUriageRate3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageRate3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku8_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku8_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(736, 540)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 1
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 516)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 871
        Me.uclFixGuide.TabStop = False
        '
        'pnlInput4
        '
        Me.pnlInput4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput4.Controls.Add(Me.lblKingaku20x3)
        Me.pnlInput4.Controls.Add(Me.lblKingaku20x2)
        Me.pnlInput4.Controls.Add(Me.lblKingaku20x1)
        Me.pnlInput4.Controls.Add(Me.lblKingaku19x3)
        Me.pnlInput4.Controls.Add(Me.lblKingaku19x2)
        Me.pnlInput4.Controls.Add(Me.lblKingaku19x1)
        Me.pnlInput4.Controls.Add(Me.txtKingaku19)
        Me.pnlInput4.Controls.Add(Me.txtKingaku20)
        Me.pnlInput4.Controls.Add(Me.lblKingaku19No)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine64)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine63)
        Me.pnlInput4.Controls.Add(Me.lblKingaku19Yen)
        Me.pnlInput4.Controls.Add(Me.lblKingaku20No)
        Me.pnlInput4.Controls.Add(Me.lblZenjigyo)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine21)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine22)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine23)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine24)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine25)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine26)
        Me.pnlInput4.Location = New System.Drawing.Point(0, 1376)
        Me.pnlInput4.Name = "pnlInput4"
        Me.pnlInput4.Size = New System.Drawing.Size(932, 170)
        Me.pnlInput4.TabIndex = 4
        '
        'lblKingaku20x3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Top"
        Me.lblKingaku20x3.Appearance = Appearance1
        Me.lblKingaku20x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku20x3.Location = New System.Drawing.Point(41, 140)
        Me.lblKingaku20x3.Name = "lblKingaku20x3"
        Me.lblKingaku20x3.Size = New System.Drawing.Size(328, 19)
        Me.lblKingaku20x3.TabIndex = 2130
        Me.lblKingaku20x3.Text = "(⑧合計±⑩＋⑱)"
        '
        'lblKingaku20x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKingaku20x2.Appearance = Appearance2
        Me.lblKingaku20x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku20x2.JustifyFull = True
        Me.lblKingaku20x2.Location = New System.Drawing.Point(41, 118)
        Me.lblKingaku20x2.Name = "lblKingaku20x2"
        Me.lblKingaku20x2.Size = New System.Drawing.Size(328, 19)
        Me.lblKingaku20x2.TabIndex = 2129
        Me.lblKingaku20x2.Text = "仕入れ等(税率7.8％適用分)の税額の合計額"
        '
        'lblKingaku20x1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblKingaku20x1.Appearance = Appearance3
        Me.lblKingaku20x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku20x1.JustifyFull = True
        Me.lblKingaku20x1.Location = New System.Drawing.Point(41, 96)
        Me.lblKingaku20x1.Name = "lblKingaku20x1"
        Me.lblKingaku20x1.Size = New System.Drawing.Size(328, 19)
        Me.lblKingaku20x1.TabIndex = 2128
        Me.lblKingaku20x1.Text = "軽減対象資産に係る課税仕入れ等以外の課税"
        '
        'lblKingaku19x3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblKingaku19x3.Appearance = Appearance4
        Me.lblKingaku19x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku19x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku19x3.Location = New System.Drawing.Point(41, 56)
        Me.lblKingaku19x3.Name = "lblKingaku19x3"
        Me.lblKingaku19x3.Size = New System.Drawing.Size(328, 19)
        Me.lblKingaku19x3.TabIndex = 2127
        Me.lblKingaku19x3.Text = "(⑦合計±⑨＋⑰)"
        '
        'lblKingaku19x2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku19x2.Appearance = Appearance5
        Me.lblKingaku19x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku19x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku19x2.JustifyFull = True
        Me.lblKingaku19x2.Location = New System.Drawing.Point(41, 34)
        Me.lblKingaku19x2.Name = "lblKingaku19x2"
        Me.lblKingaku19x2.Size = New System.Drawing.Size(328, 19)
        Me.lblKingaku19x2.TabIndex = 2126
        Me.lblKingaku19x2.Text = "(税率6.24％適用分)の税額の合計額"
        '
        'lblKingaku19x1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblKingaku19x1.Appearance = Appearance6
        Me.lblKingaku19x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku19x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKingaku19x1.JustifyFull = True
        Me.lblKingaku19x1.Location = New System.Drawing.Point(41, 12)
        Me.lblKingaku19x1.Name = "lblKingaku19x1"
        Me.lblKingaku19x1.Size = New System.Drawing.Size(328, 19)
        Me.lblKingaku19x1.TabIndex = 2125
        Me.lblKingaku19x1.Text = "軽減対象資産に係る課税仕入れ等"
        '
        'txtKingaku19
        '
        Me.txtKingaku19.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku19.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKingaku19.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku19.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku19.Location = New System.Drawing.Point(573, 31)
        Me.txtKingaku19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku19.Name = "txtKingaku19"
        Me.txtKingaku19.ReadOnly = True
        Me.txtKingaku19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PlusSign, GrapeCity.Win.Input.KeyActions.PlusSign, GrapeCity.Win.Input.KeyActions.PlusSign, GrapeCity.Win.Input.KeyActions.PlusSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku19.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19.TabIndex = 39
        Me.txtKingaku19.TabStop = False
        Me.txtKingaku19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku19.Value = Nothing
        '
        'txtKingaku20
        '
        Me.txtKingaku20.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku20.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKingaku20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku20.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku20.Location = New System.Drawing.Point(573, 114)
        Me.txtKingaku20.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku20.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku20.Name = "txtKingaku20"
        Me.txtKingaku20.ReadOnly = True
        Me.txtKingaku20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PlusSign, GrapeCity.Win.Input.KeyActions.PlusSign, GrapeCity.Win.Input.KeyActions.PlusSign, GrapeCity.Win.Input.KeyActions.PlusSign, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku20.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku20.TabIndex = 40
        Me.txtKingaku20.TabStop = False
        Me.txtKingaku20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku20.Value = Nothing
        '
        'lblKingaku19No
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKingaku19No.Appearance = Appearance7
        Me.lblKingaku19No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku19No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku19No.Location = New System.Drawing.Point(372, 2)
        Me.lblKingaku19No.Name = "lblKingaku19No"
        Me.lblKingaku19No.Size = New System.Drawing.Size(20, 82)
        Me.lblKingaku19No.TabIndex = 1884
        Me.lblKingaku19No.Text = "⑲"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.IBeam
        Me.JalnorexLine64.Location = New System.Drawing.Point(392, 0)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 208)
        Me.JalnorexLine64.TabIndex = 1912
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.IBeam
        Me.JalnorexLine63.Location = New System.Drawing.Point(371, 1)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 208)
        Me.JalnorexLine63.TabIndex = 1911
        Me.JalnorexLine63.TabStop = False
        '
        'lblKingaku19Yen
        '
        Me.lblKingaku19Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku19Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku19Yen.Location = New System.Drawing.Point(909, 5)
        Me.lblKingaku19Yen.Name = "lblKingaku19Yen"
        Me.lblKingaku19Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku19Yen.TabIndex = 1910
        Me.lblKingaku19Yen.Text = "円"
        '
        'lblKingaku20No
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKingaku20No.Appearance = Appearance8
        Me.lblKingaku20No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku20No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku20No.Location = New System.Drawing.Point(372, 85)
        Me.lblKingaku20No.Name = "lblKingaku20No"
        Me.lblKingaku20No.Size = New System.Drawing.Size(20, 82)
        Me.lblKingaku20No.TabIndex = 1885
        Me.lblKingaku20No.Text = "⑳"
        '
        'lblZenjigyo
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZenjigyo.Appearance = Appearance9
        Me.lblZenjigyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenjigyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZenjigyo.Location = New System.Drawing.Point(6, 2)
        Me.lblZenjigyo.Name = "lblZenjigyo"
        Me.lblZenjigyo.Size = New System.Drawing.Size(31, 166)
        Me.lblZenjigyo.TabIndex = 1880
        Me.lblZenjigyo.Text = "全事業に係る課税取引"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.IBeam
        Me.JalnorexLine21.Location = New System.Drawing.Point(40, 1)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 207)
        Me.JalnorexLine21.TabIndex = 51
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(40, 84)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(898, 1)
        Me.JalnorexLine22.TabIndex = 9
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.IBeam
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(930, 2)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(2, 166)
        Me.JalnorexLine23.TabIndex = 3
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine24.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(2, 168)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(930, 2)
        Me.JalnorexLine24.TabIndex = 17
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine25.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(930, 2)
        Me.JalnorexLine25.TabIndex = 1
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine26.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.IBeam
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(2, 170)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.lblCaution2)
        Me.pnlBase.Controls.Add(Me.pnlInput3)
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Controls.Add(Me.pnlInput2)
        Me.pnlBase.Controls.Add(Me.pnlInput4)
        Me.pnlBase.Controls.Add(Me.lblCaution1x2)
        Me.pnlBase.Controls.Add(Me.lblCaution1x1)
        Me.pnlBase.Location = New System.Drawing.Point(3, 55)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(843, 456)
        Me.pnlBase.TabIndex = 0
        '
        'lblCaution2
        '
        Appearance10.TextVAlignAsString = "Top"
        Me.lblCaution2.Appearance = Appearance10
        Me.lblCaution2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblCaution2.JustifyFull = True
        Me.lblCaution2.Location = New System.Drawing.Point(7, 1343)
        Me.lblCaution2.Name = "lblCaution2"
        Me.lblCaution2.Size = New System.Drawing.Size(819, 29)
        Me.lblCaution2.TabIndex = 2044
        Me.lblCaution2.Text = "(※2) 値引き、割戻し、割引きなど仕入対価の返還等の金額がある場合には、その金額" &
    "を控除した後の金額を⑪欄に記載する。"
        '
        'pnlInput3
        '
        Me.pnlInput3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput3.Controls.Add(Me.txtKingaku14_2)
        Me.pnlInput3.Controls.Add(Me.txtKingaku12_2)
        Me.pnlInput3.Controls.Add(Me.txtKingaku12_1)
        Me.pnlInput3.Controls.Add(Me.lblKingaku17x2)
        Me.pnlInput3.Controls.Add(Me.lblKingaku11_2Yen)
        Me.pnlInput3.Controls.Add(Me.lblKingaku11_1Yen)
        Me.pnlInput3.Controls.Add(Me.txtKingaku13_2)
        Me.pnlInput3.Controls.Add(Me.txtKingaku18)
        Me.pnlInput3.Controls.Add(Me.lblKingaku18No)
        Me.pnlInput3.Controls.Add(Me.txtKingaku17)
        Me.pnlInput3.Controls.Add(Me.txtKingaku16_1)
        Me.pnlInput3.Controls.Add(Me.txtKingaku16_2)
        Me.pnlInput3.Controls.Add(Me.txtKingaku15_1)
        Me.pnlInput3.Controls.Add(Me.txtKingaku15_2)
        Me.pnlInput3.Controls.Add(Me.txtKingaku11_1)
        Me.pnlInput3.Controls.Add(Me.lblKingaku16x1)
        Me.pnlInput3.Controls.Add(Me.txtKingaku11_2)
        Me.pnlInput3.Controls.Add(Me.lblKingaku16x2)
        Me.pnlInput3.Controls.Add(Me.lblKingaku15)
        Me.pnlInput3.Controls.Add(Me.lblKingaku14)
        Me.pnlInput3.Controls.Add(Me.lblKingaku13)
        Me.pnlInput3.Controls.Add(Me.lblKingaku12)
        Me.pnlInput3.Controls.Add(Me.lblKingaku11x1)
        Me.pnlInput3.Controls.Add(Me.lblKingaku11x2)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine75)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine37)
        Me.pnlInput3.Controls.Add(Me.lblZeiritsu78x2)
        Me.pnlInput3.Controls.Add(Me.lblZeiritsu624x2)
        Me.pnlInput3.Controls.Add(Me.lblZeiritsu78x1)
        Me.pnlInput3.Controls.Add(Me.lblZeiritsu624x1)
        Me.pnlInput3.Controls.Add(Me.lblKingaku17No)
        Me.pnlInput3.Controls.Add(Me.lblKingaku16No)
        Me.pnlInput3.Controls.Add(Me.lblKingaku15No)
        Me.pnlInput3.Controls.Add(Me.lblKingaku14No)
        Me.pnlInput3.Controls.Add(Me.lblKingaku13No)
        Me.pnlInput3.Controls.Add(Me.lblKingaku12No)
        Me.pnlInput3.Controls.Add(Me.lblKingaku11No)
        Me.pnlInput3.Controls.Add(Me.lblOroshiKouriIgai2)
        Me.pnlInput3.Controls.Add(Me.lblOroshiKouriIgai1)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine76)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine74)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine73)
        Me.pnlInput3.Controls.Add(Me.lblKingaku17x1)
        Me.pnlInput3.Controls.Add(Me.JalnorexLine71)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
