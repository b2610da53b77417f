Partial Public Class frmShz10PerT05x01x
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz10PerT05x01x))
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTitle3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlBase = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblCaution3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCaution2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlInput4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKingaku11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKingaku10Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKingaku11x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku11x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku11x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku11x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku11x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku11No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku10No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblZenJigyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZenJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlInput3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKingaku9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKingaku8Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku9x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku9x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku9x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku9x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku8x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku9No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku8No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKingaku8x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKanouJigyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKanouJigyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKingaku8x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlInput2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKazeiUriageRate5_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageRate5_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKazeiUriageRate5_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKingaku6_4Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku3_3Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku3_2Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku3_1Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate5_3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate5_2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku1_3Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku1_2Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku4_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku3_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku1_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku4_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku3_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku1_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtJigyoName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblJigyoName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtJigyoName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblJigyoName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtToEigyoDate3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtFromEigyoDate3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.lblEigyoDate3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtToEigyoDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtFromEigyoDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.lblEigyoDate2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtToEigyoDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtFromEigyoDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtJigyoName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblCaution1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCaution1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblCaution1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku4_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku3_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKingaku7_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKingaku7_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKingaku7_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKingaku6_3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKingaku6_2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.lblKonnanJigyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku6_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
        Me.txtKingaku1_1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageRate5x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate5x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku4x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku4x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku4x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku3x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyoDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyoDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku7x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku6x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku6x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKingaku6_3Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku6_2Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku6_1Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKingaku7No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate5No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku1No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyokbnCalc = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine107 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKingaku1_1Yen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku4No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku3No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyoDateNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblEigyoDate1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyoDate1x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyoDate1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku6x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku6x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku7x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku7x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku7x4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku7x5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate5_1x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJigyoName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyoDate2x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyoDate2x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyoDate3x2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblEigyoDate3x3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku6No = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate5_3x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate5_2x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKazeiUriageRate5_1x1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.pnlInput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtFromKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.txtToTaishoKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultDateTimeEditor2
        Me.txtFromTaishoKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultDateTimeEditor2
        Me.lblTaishoKikan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtToKazeiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
        Me.lblName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiKikan2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTaishoKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKazeiKikan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblUriageKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlBase.SuspendLayout()
        Me.pnlInput4.SuspendLayout()
        CType(Me.txtKingaku11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput3.SuspendLayout()
        CType(Me.txtKingaku9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput2.SuspendLayout()
        CType(Me.txtKazeiUriageRate5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageRate5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiUriageRate5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku6_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInput1.SuspendLayout()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uclFixGuide.TabIndex = 857
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle5
        '
        Me.lblTitle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle5.JustifyFull = True
        Me.lblTitle5.Location = New System.Drawing.Point(317, 33)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.Size = New System.Drawing.Size(209, 21)
        Me.lblTitle5.TabIndex = 866
        Me.lblTitle5.Text = "使用する課税期間用"
        '
        'lblTitle4
        '
        Me.lblTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle4.JustifyFull = True
        Me.lblTitle4.Location = New System.Drawing.Point(317, 16)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(209, 21)
        Me.lblTitle4.TabIndex = 865
        Me.lblTitle4.Text = "軽減売上割合（10営業日）を"
        '
        'lblTitle2
        '
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle2.Location = New System.Drawing.Point(4, 27)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(292, 22)
        Me.lblTitle2.TabIndex = 863
        Me.lblTitle2.Text = "課税資産の譲渡等の対価の額の計算表"
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(4, 5)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(137, 22)
        Me.lblTitle1.TabIndex = 862
        Me.lblTitle1.Text = "第５－(１)号様式"
        '
        'lblTitle3
        '
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle3.JustifyFull = True
        Me.lblTitle3.Location = New System.Drawing.Point(287, 24)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(264, 22)
        Me.lblTitle3.TabIndex = 864
        Me.lblTitle3.Text = "〔〕"
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.lblCaution3)
        Me.pnlBase.Controls.Add(Me.lblCaution2)
        Me.pnlBase.Controls.Add(Me.pnlInput4)
        Me.pnlBase.Controls.Add(Me.pnlInput3)
        Me.pnlBase.Controls.Add(Me.pnlInput2)
        Me.pnlBase.Controls.Add(Me.pnlInput1)
        Me.pnlBase.Location = New System.Drawing.Point(3, 54)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(841, 456)
        Me.pnlBase.TabIndex = 0
        '
        'lblCaution3
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblCaution3.Appearance = Appearance31
        Me.lblCaution3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblCaution3.Location = New System.Drawing.Point(3, 1028)
        Me.lblCaution3.Name = "lblCaution3"
        Me.lblCaution3.Size = New System.Drawing.Size(929, 22)
        Me.lblCaution3.TabIndex = 865
        Me.lblCaution3.Text = "(※3)　⑨欄には、軽減対象資産の譲渡等以外の課税資産の譲渡等(税率7.8％適用分)のみを行う事業にお" & _
            "ける課税資産の譲渡等の対価の額を含む。"
        '
        'lblCaution2
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblCaution2.Appearance = Appearance32
        Me.lblCaution2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblCaution2.Location = New System.Drawing.Point(3, 1010)
        Me.lblCaution2.Name = "lblCaution2"
        Me.lblCaution2.Size = New System.Drawing.Size(822, 22)
        Me.lblCaution2.TabIndex = 864
        Me.lblCaution2.Text = "(※2)　⑧欄には、軽減対象資産の譲渡等(税率6.24％適用分)のみを行う事業における課税資産の譲渡等の" & _
            "対価の額を含む。"
        '
        'pnlInput4
        '
        Me.pnlInput4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlInput4.Controls.Add(Me.txtKingaku11)
        Me.pnlInput4.Controls.Add(Me.lblKingaku10Yen)
        Me.pnlInput4.Controls.Add(Me.txtKingaku10)
        Me.pnlInput4.Controls.Add(Me.lblKingaku11x5)
        Me.pnlInput4.Controls.Add(Me.lblKingaku11x4)
        Me.pnlInput4.Controls.Add(Me.lblKingaku11x1)
        Me.pnlInput4.Controls.Add(Me.lblKingaku11x2)
        Me.pnlInput4.Controls.Add(Me.lblKingaku11x3)
        Me.pnlInput4.Controls.Add(Me.lblKingaku10x4)
        Me.pnlInput4.Controls.Add(Me.lblKingaku10x1)
        Me.pnlInput4.Controls.Add(Me.lblKingaku10x2)
        Me.pnlInput4.Controls.Add(Me.lblKingaku11No)
        Me.pnlInput4.Controls.Add(Me.lblKingaku10x3)
        Me.pnlInput4.Controls.Add(Me.lblKingaku10No)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine3)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine4)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine2)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine1)
        Me.pnlInput4.Controls.Add(Me.lblZenJigyo2)
        Me.pnlInput4.Controls.Add(Me.lblZenJigyo1)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine12)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine13)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine15)
        Me.pnlInput4.Controls.Add(Me.JalnorexLine16)
        Me.pnlInput4.Location = New System.Drawing.Point(1, 1068)
        Me.pnlInput4.Name = "pnlInput4"
        Me.pnlInput4.Size = New System.Drawing.Size(1107, 208)
        Me.pnlInput4.TabIndex = 4
        '
        'txtKingaku11
        '
        Me.txtKingaku11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku11.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku11.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku11.Location = New System.Drawing.Point(498, 146)
        Me.txtKingaku11.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku11.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku11.Name = "txtKingaku11"
        Me.txtKingaku11.ReadOnly = True
        Me.txtKingaku11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyCalculate, GrapeCity.Win.Input.KeyActions.ApplyCalculate, GrapeCity.Win.Input.KeyActions.ApplyCalculate, GrapeCity.Win.Input.KeyActions.ApplyCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku11.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku11.TabIndex = 37
        Me.txtKingaku11.TabStop = False
        Me.txtKingaku11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku11.Value = Nothing
        '
        'lblKingaku10Yen
        '
        Me.lblKingaku10Yen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10Yen.Location = New System.Drawing.Point(1084, 5)
        Me.lblKingaku10Yen.Name = "lblKingaku10Yen"
        Me.lblKingaku10Yen.Size = New System.Drawing.Size(19, 17)
        Me.lblKingaku10Yen.TabIndex = 1911
        Me.lblKingaku10Yen.Text = "円"
        '
        'txtKingaku10
        '
        Me.txtKingaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKingaku10.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKingaku10.Location = New System.Drawing.Point(498, 39)
        Me.txtKingaku10.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtKingaku10.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtKingaku10.Name = "txtKingaku10"
        Me.txtKingaku10.ReadOnly = True
        Me.txtKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyCalculate, GrapeCity.Win.Input.KeyActions.ApplyCalculate, GrapeCity.Win.Input.KeyActions.ApplyCalculate, GrapeCity.Win.Input.KeyActions.ApplyCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku10.Size = New System.Drawing.Size(156, 25)
        Me.txtKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.TabIndex = 36
        Me.txtKingaku10.TabStop = False
        Me.txtKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku10.Value = Nothing
        '
        'lblKingaku11x5
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblKingaku11x5.Appearance = Appearance33
        Me.lblKingaku11x5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku11x5.Location = New System.Drawing.Point(41, 184)
        Me.lblKingaku11x5.Name = "lblKingaku11x5"
        Me.lblKingaku11x5.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku11x5.TabIndex = 1901
        Me.lblKingaku11x5.Text = "(⑦合計＋⑨)"
        '
        'lblKingaku11x4
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblKingaku11x4.Appearance = Appearance44
        Me.lblKingaku11x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku11x4.JustifyFull = True
        Me.lblKingaku11x4.Location = New System.Drawing.Point(41, 165)
        Me.lblKingaku11x4.Name = "lblKingaku11x4"
        Me.lblKingaku11x4.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku11x4.TabIndex = 1900
        Me.lblKingaku11x4.Text = "対価の額の合計額(税抜き)"
        '
        'lblKingaku11x1
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblKingaku11x1.Appearance = Appearance45
        Me.lblKingaku11x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku11x1.JustifyFull = True
        Me.lblKingaku11x1.Location = New System.Drawing.Point(41, 112)
        Me.lblKingaku11x1.Name = "lblKingaku11x1"
        Me.lblKingaku11x1.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku11x1.TabIndex = 1897
        Me.lblKingaku11x1.Text = "軽減対象資産の譲渡等以外の"
        '
        'lblKingaku11x2
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblKingaku11x2.Appearance = Appearance46
        Me.lblKingaku11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku11x2.JustifyFull = True
        Me.lblKingaku11x2.Location = New System.Drawing.Point(41, 130)
        Me.lblKingaku11x2.Name = "lblKingaku11x2"
        Me.lblKingaku11x2.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku11x2.TabIndex = 1898
        Me.lblKingaku11x2.Text = "課税資産の譲渡等"
        '
        'lblKingaku11x3
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblKingaku11x3.Appearance = Appearance47
        Me.lblKingaku11x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku11x3.JustifyFull = True
        Me.lblKingaku11x3.Location = New System.Drawing.Point(41, 148)
        Me.lblKingaku11x3.Name = "lblKingaku11x3"
        Me.lblKingaku11x3.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku11x3.TabIndex = 1899
        Me.lblKingaku11x3.Text = "(税率7.8％適用分)の"
        '
        'lblKingaku10x4
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblKingaku10x4.Appearance = Appearance48
        Me.lblKingaku10x4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku10x4.Location = New System.Drawing.Point(41, 72)
        Me.lblKingaku10x4.Name = "lblKingaku10x4"
        Me.lblKingaku10x4.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku10x4.TabIndex = 1896
        Me.lblKingaku10x4.Text = "(⑥合計＋⑧)"
        '
        'lblKingaku10x1
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKingaku10x1.Appearance = Appearance49
        Me.lblKingaku10x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku10x1.JustifyFull = True
        Me.lblKingaku10x1.Location = New System.Drawing.Point(41, 17)
        Me.lblKingaku10x1.Name = "lblKingaku10x1"
        Me.lblKingaku10x1.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku10x1.TabIndex = 1893
        Me.lblKingaku10x1.Text = "軽減対象資産の譲渡等"
        '
        'lblKingaku10x2
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKingaku10x2.Appearance = Appearance55
        Me.lblKingaku10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku10x2.JustifyFull = True
        Me.lblKingaku10x2.Location = New System.Drawing.Point(41, 35)
        Me.lblKingaku10x2.Name = "lblKingaku10x2"
        Me.lblKingaku10x2.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku10x2.TabIndex = 1894
        Me.lblKingaku10x2.Text = "(税率6.24％適用分)の"
        '
        'lblKingaku11No
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblKingaku11No.Appearance = Appearance56
        Me.lblKingaku11No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku11No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku11No.Location = New System.Drawing.Point(235, 105)
        Me.lblKingaku11No.Name = "lblKingaku11No"
        Me.lblKingaku11No.Size = New System.Drawing.Size(20, 100)
        Me.lblKingaku11No.TabIndex = 1887
        Me.lblKingaku11No.Text = "⑪"
        '
        'lblKingaku10x3
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblKingaku10x3.Appearance = Appearance57
        Me.lblKingaku10x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku10x3.JustifyFull = True
        Me.lblKingaku10x3.Location = New System.Drawing.Point(41, 53)
        Me.lblKingaku10x3.Name = "lblKingaku10x3"
        Me.lblKingaku10x3.Size = New System.Drawing.Size(192, 18)
        Me.lblKingaku10x3.TabIndex = 1895
        Me.lblKingaku10x3.Text = "対価の額の合計額(税抜き)"
        '
        'lblKingaku10No
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKingaku10No.Appearance = Appearance39
        Me.lblKingaku10No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKingaku10No.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10No.Location = New System.Drawing.Point(235, 2)
        Me.lblKingaku10No.Name = "lblKingaku10No"
        Me.lblKingaku10No.Size = New System.Drawing.Size(20, 100)
        Me.lblKingaku10No.TabIndex = 1886
        Me.lblKingaku10No.Text = "⑩"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine3.Location = New System.Drawing.Point(256, 1)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 208)
        Me.JalnorexLine3.TabIndex = 1885
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine4.Location = New System.Drawing.Point(233, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 208)
        Me.JalnorexLine4.TabIndex = 1884
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.下
        Me.JalnorexLine2.Location = New System.Drawing.Point(40, 104)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1065, 1)
        Me.JalnorexLine2.TabIndex = 1886
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.右
        Me.JalnorexLine1.Location = New System.Drawing.Point(40, -1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 207)
        Me.JalnorexLine1.TabIndex = 1884
        Me.JalnorexLine1.TabStop = False
        '
        'lblZenJigyo2
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblZenJigyo2.Appearance = Appearance52
        Me.lblZenJigyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZenJigyo2.Location = New System.Drawing.Point(19, 23)
        Me.lblZenJigyo2.Name = "lblZenJigyo2"
        Me.lblZenJigyo2.Size = New System.Drawing.Size(20, 176)
        Me.lblZenJigyo2.TabIndex = 1885
        Me.lblZenJigyo2.Text = "課税資産の譲渡等"
        '
        'lblZenJigyo1
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblZenJigyo1.Appearance = Appearance53
        Me.lblZenJigyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZenJigyo1.Location = New System.Drawing.Point(2, 2)
        Me.lblZenJigyo1.Name = "lblZenJigyo1"
        Me.lblZenJigyo1.Size = New System.Drawing.Size(20, 204)
        Me.lblZenJigyo1.TabIndex = 1884
        Me.lblZenJigyo1.Text = "全事業における"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.Dock = System.Windows.Forms.DockStyle.Right
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
